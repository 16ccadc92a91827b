Imports System.Reflection

''' <summary>The 40 principles grid, opened from the main window, and the help page of a principle.</summary>
Public Class GridTests

    ''' <summary>Opens the main window and from it the grid, both new, as after choosing the language at start.</summary>
    Private Shared Function OpenGrid(ByVal chosen As String) As PrincipleMovieForm
        language = chosen
        My.Forms.PrincipleMovieForm = Nothing
        My.Forms.frmMain = Nothing
        My.Forms.frmMain.Show()
        WaitFor(Function() Form.ActiveForm Is My.Forms.frmMain)
        My.Forms.frmMain.btnPrinciples.PerformClick()
        WaitFor(Function() Form.ActiveForm Is My.Forms.PrincipleMovieForm)
        Return My.Forms.PrincipleMovieForm
    End Function

    Private Shared Sub ClickOn(ByVal name As Label)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(name, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub EnglishNamesAndTheClips()
        OnUi(Sub()
                 Dim grid As PrincipleMovieForm = OpenGrid("")
                 Assert.True(grid.Visible)
                 Assert.Equal("Segmentation", grid.txtFB1.Text)
                 Assert.Equal("Composite materials", grid.txtFB40.Text)
                 Assert.EndsWith("\resource\swf\40.swf", grid.MyFB40.Movie)
             End Sub)
    End Sub

    <Fact>
    Public Sub ALanguageWithoutAColumnShowsTheDatabaseErrorAndKeepsTheDesignerText()
        OnUi(Sub()
                 Dim message As String = Nothing
                 Dim closer As New Timer With {.Interval = 100}
                 AddHandler closer.Tick, Sub()
                                             Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType.Name = "MessageBoxForm")
                                             If box Is Nothing Then Return
                                             closer.Stop()
                                             message = box.Text & ": " & CStr(box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                             box.Close()
                                         End Sub
                 closer.Start()
                 Dim grid As PrincipleMovieForm = OpenGrid("XX")
                 Assert.StartsWith("Matrix+: ", message)
                 Assert.Contains("no such column: PrincipleNameTechXX", message)
                 Assert.True(grid.Visible)
                 Assert.Equal("txtFB1", grid.txtFB1.Text)
                 Assert.Null(grid.MyFB1.Movie)
             End Sub)
    End Sub

    <Fact>
    Public Sub ANameShowsItsPageInTheMaximizedMainWindow()
        OnUi(Sub()
                 Dim grid As PrincipleMovieForm = OpenGrid("")
                 ClickOn(grid.txtFB7)
                 ' Mono reads a maximized window's state as Normal; what a user sees is the window filling the screen.
                 WaitFor(Function() My.Forms.frmMain.Bounds.Contains(Screen.PrimaryScreen.WorkingArea) AndAlso grid.WindowState = FormWindowState.Minimized)
                 Assert.EndsWith("\resource\html\en\7.htm", My.Forms.frmMain.WebBrowser1.Url.OriginalString)
                 Assert.Contains("Nested doll", My.Forms.frmMain.WebBrowser1.Text)
                 ' "40 Principles" brings the minimized grid back, and another name shows its page.
                 My.Forms.frmMain.btnPrinciples.PerformClick()
                 WaitFor(Function() grid.WindowState = FormWindowState.Normal)
                 ClickOn(grid.txtFB26)
                 Assert.EndsWith("\resource\html\en\26.htm", My.Forms.frmMain.WebBrowser1.Url.OriginalString)
                 Assert.Contains("Copying", My.Forms.frmMain.WebBrowser1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub GermanNamesAndPagesComeFromTheirColumnAndFolder()
        OnUi(Sub()
                 Dim grid As PrincipleMovieForm = OpenGrid("GER")
                 Assert.Equal("Zerlegung", grid.txtFB1.Text)
                 Assert.Equal("Verbundwerkstoffe", grid.txtFB40.Text)
                 ClickOn(grid.txtFB7)
                 Assert.EndsWith("\resource\html\GER\7.htm", My.Forms.frmMain.WebBrowser1.Url.OriginalString)
                 Assert.Contains("Verschachtelung", My.Forms.frmMain.WebBrowser1.Text)
             End Sub)
    End Sub
End Class
