Partial Public Class PrincipleMovieForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load runs three stages in order: read the name column for the language, point each of the
    ''' forty Flash players at its clip, then copy one row into each label. An exception at any
    ''' point skips every later stage, shows its message and leaves the controls not yet reached as
    ''' the designer set them.
    ''' </summary>
    Private Sub PrincipleMovieForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An empty language puts "en" into _language, the value the click handlers below use as
        ' the folder name in the help-page path.
        If language = "" Then
            _language = "en"
        End If
        Dim comd1 As OleDb.OleDbCommand
        Dim da1 As New OleDb.OleDbDataAdapter
        Dim ds1 As New DataSet
        Try
            ' The command comes from oledbConn, so it runs on that shared connection. The
            ' connection is opened explicitly rather than left to Fill, so Fill leaves it open and
            ' it stays open until one of the Close calls below.
            comd1 = oledbConn.CreateCommand
            oledbConn.Open()
            ' Only the column depends on the language: the suffix is appended to PrincipleNameTech
            ' inside square brackets. Doubling any ] keeps a suffix such as a]b inside one
            ' identifier, giving [PrincipleNameTecha]]b] instead of ending the name early. For
            ' English (language "") the text is SELECT [PrincipleNameTech] FROM Principles.
            oledbstr = "SELECT [PrincipleNameTech" + language.Replace("]", "]]") + "] FROM Principles"
            comd1.CommandText = oledbstr
            da1.SelectCommand = comd1
            ds1.Clear()
            ' Fill puts the rows into ds1.Tables(0) under a column named PrincipleNameTech plus
            ' the suffix, without brackets, which is the name the label lines below look up. If
            ' that column does not exist, Fill throws and control goes to the Catch before any
            ' clip is assigned.
            da1.Fill(ds1)

            ' Player N gets resource\swf\N.swf under the executable's folder, so MyFB1 to MyFB40
            ' map one to one onto 1.swf to 40.swf. These assignments come after the query, so a
            ' failed query leaves every player without a movie.
            MyFB1.Movie = My.Application.Info.DirectoryPath + "\resource\swf\1.swf"
            MyFB2.Movie = My.Application.Info.DirectoryPath + "\resource\swf\2.swf"
            MyFB3.Movie = My.Application.Info.DirectoryPath + "\resource\swf\3.swf"
            MyFB4.Movie = My.Application.Info.DirectoryPath + "\resource\swf\4.swf"
            MyFB5.Movie = My.Application.Info.DirectoryPath + "\resource\swf\5.swf"
            MyFB6.Movie = My.Application.Info.DirectoryPath + "\resource\swf\6.swf"
            MyFB7.Movie = My.Application.Info.DirectoryPath + "\resource\swf\7.swf"
            MyFB8.Movie = My.Application.Info.DirectoryPath + "\resource\swf\8.swf"
            MyFB9.Movie = My.Application.Info.DirectoryPath + "\resource\swf\9.swf"
            MyFB10.Movie = My.Application.Info.DirectoryPath + "\resource\swf\10.swf"

            MyFB11.Movie = My.Application.Info.DirectoryPath + "\resource\swf\11.swf"
            MyFB12.Movie = My.Application.Info.DirectoryPath + "\resource\swf\12.swf"
            MyFB13.Movie = My.Application.Info.DirectoryPath + "\resource\swf\13.swf"
            MyFB14.Movie = My.Application.Info.DirectoryPath + "\resource\swf\14.swf"
            MyFB15.Movie = My.Application.Info.DirectoryPath + "\resource\swf\15.swf"
            MyFB16.Movie = My.Application.Info.DirectoryPath + "\resource\swf\16.swf"
            MyFB17.Movie = My.Application.Info.DirectoryPath + "\resource\swf\17.swf"
            MyFB18.Movie = My.Application.Info.DirectoryPath + "\resource\swf\18.swf"
            MyFB19.Movie = My.Application.Info.DirectoryPath + "\resource\swf\19.swf"
            MyFB20.Movie = My.Application.Info.DirectoryPath + "\resource\swf\20.swf"

            MyFB21.Movie = My.Application.Info.DirectoryPath + "\resource\swf\21.swf"
            MyFB22.Movie = My.Application.Info.DirectoryPath + "\resource\swf\22.swf"
            MyFB23.Movie = My.Application.Info.DirectoryPath + "\resource\swf\23.swf"
            MyFB24.Movie = My.Application.Info.DirectoryPath + "\resource\swf\24.swf"
            MyFB25.Movie = My.Application.Info.DirectoryPath + "\resource\swf\25.swf"
            MyFB26.Movie = My.Application.Info.DirectoryPath + "\resource\swf\26.swf"
            MyFB27.Movie = My.Application.Info.DirectoryPath + "\resource\swf\27.swf"
            MyFB28.Movie = My.Application.Info.DirectoryPath + "\resource\swf\28.swf"
            MyFB29.Movie = My.Application.Info.DirectoryPath + "\resource\swf\29.swf"
            MyFB30.Movie = My.Application.Info.DirectoryPath + "\resource\swf\30.swf"

            MyFB31.Movie = My.Application.Info.DirectoryPath + "\resource\swf\31.swf"
            MyFB32.Movie = My.Application.Info.DirectoryPath + "\resource\swf\32.swf"
            MyFB33.Movie = My.Application.Info.DirectoryPath + "\resource\swf\33.swf"
            MyFB34.Movie = My.Application.Info.DirectoryPath + "\resource\swf\34.swf"
            MyFB35.Movie = My.Application.Info.DirectoryPath + "\resource\swf\35.swf"
            MyFB36.Movie = My.Application.Info.DirectoryPath + "\resource\swf\36.swf"
            MyFB37.Movie = My.Application.Info.DirectoryPath + "\resource\swf\37.swf"
            MyFB38.Movie = My.Application.Info.DirectoryPath + "\resource\swf\38.swf"
            MyFB39.Movie = My.Application.Info.DirectoryPath + "\resource\swf\39.swf"
            ' This is the last of forty players, one for each of the forty rows read into the
            ' labels below.
            MyFB40.Movie = My.Application.Info.DirectoryPath + "\resource\swf\40.swf"

            ' Label N shows row N-1 because Rows is zero-based: txtFB1 reads Rows(0) and txtFB40
            ' reads Rows(39). Rows are used in the order the query returns them. ToString turns a
            ' DBNull name into an empty label instead of throwing.
            txtFB1.Text = ds1.Tables(0).Rows(0).Item("PrincipleNameTech" + language).ToString
            txtFB2.Text = ds1.Tables(0).Rows(1).Item("PrincipleNameTech" + language).ToString
            txtFB3.Text = ds1.Tables(0).Rows(2).Item("PrincipleNameTech" + language).ToString
            txtFB4.Text = ds1.Tables(0).Rows(3).Item("PrincipleNameTech" + language).ToString
            txtFB5.Text = ds1.Tables(0).Rows(4).Item("PrincipleNameTech" + language).ToString
            txtFB6.Text = ds1.Tables(0).Rows(5).Item("PrincipleNameTech" + language).ToString
            txtFB7.Text = ds1.Tables(0).Rows(6).Item("PrincipleNameTech" + language).ToString
            txtFB8.Text = ds1.Tables(0).Rows(7).Item("PrincipleNameTech" + language).ToString
            txtFB9.Text = ds1.Tables(0).Rows(8).Item("PrincipleNameTech" + language).ToString
            txtFB10.Text = ds1.Tables(0).Rows(9).Item("PrincipleNameTech" + language).ToString

            ' The row index stays one below the label number, so txtFB11 reads Rows(10).
            txtFB11.Text = ds1.Tables(0).Rows(10).Item("PrincipleNameTech" + language).ToString
            txtFB12.Text = ds1.Tables(0).Rows(11).Item("PrincipleNameTech" + language).ToString
            txtFB13.Text = ds1.Tables(0).Rows(12).Item("PrincipleNameTech" + language).ToString
            txtFB14.Text = ds1.Tables(0).Rows(13).Item("PrincipleNameTech" + language).ToString
            txtFB15.Text = ds1.Tables(0).Rows(14).Item("PrincipleNameTech" + language).ToString
            txtFB16.Text = ds1.Tables(0).Rows(15).Item("PrincipleNameTech" + language).ToString
            txtFB17.Text = ds1.Tables(0).Rows(16).Item("PrincipleNameTech" + language).ToString
            txtFB18.Text = ds1.Tables(0).Rows(17).Item("PrincipleNameTech" + language).ToString
            txtFB19.Text = ds1.Tables(0).Rows(18).Item("PrincipleNameTech" + language).ToString
            txtFB20.Text = ds1.Tables(0).Rows(19).Item("PrincipleNameTech" + language).ToString

            txtFB21.Text = ds1.Tables(0).Rows(20).Item("PrincipleNameTech" + language).ToString
            txtFB22.Text = ds1.Tables(0).Rows(21).Item("PrincipleNameTech" + language).ToString
            txtFB23.Text = ds1.Tables(0).Rows(22).Item("PrincipleNameTech" + language).ToString
            txtFB24.Text = ds1.Tables(0).Rows(23).Item("PrincipleNameTech" + language).ToString
            txtFB25.Text = ds1.Tables(0).Rows(24).Item("PrincipleNameTech" + language).ToString
            txtFB26.Text = ds1.Tables(0).Rows(25).Item("PrincipleNameTech" + language).ToString
            txtFB27.Text = ds1.Tables(0).Rows(26).Item("PrincipleNameTech" + language).ToString
            txtFB28.Text = ds1.Tables(0).Rows(27).Item("PrincipleNameTech" + language).ToString
            txtFB29.Text = ds1.Tables(0).Rows(28).Item("PrincipleNameTech" + language).ToString
            txtFB30.Text = ds1.Tables(0).Rows(29).Item("PrincipleNameTech" + language).ToString

            txtFB31.Text = ds1.Tables(0).Rows(30).Item("PrincipleNameTech" + language).ToString
            txtFB32.Text = ds1.Tables(0).Rows(31).Item("PrincipleNameTech" + language).ToString
            txtFB33.Text = ds1.Tables(0).Rows(32).Item("PrincipleNameTech" + language).ToString
            txtFB34.Text = ds1.Tables(0).Rows(33).Item("PrincipleNameTech" + language).ToString
            txtFB35.Text = ds1.Tables(0).Rows(34).Item("PrincipleNameTech" + language).ToString
            txtFB36.Text = ds1.Tables(0).Rows(35).Item("PrincipleNameTech" + language).ToString
            txtFB37.Text = ds1.Tables(0).Rows(36).Item("PrincipleNameTech" + language).ToString
            txtFB38.Text = ds1.Tables(0).Rows(37).Item("PrincipleNameTech" + language).ToString
            txtFB39.Text = ds1.Tables(0).Rows(38).Item("PrincipleNameTech" + language).ToString
            ' With fewer than forty rows, Rows(i) throws at the first missing index. For example,
            ' 35 rows fail at txtFB36 reading Rows(35). In that case labels 1 to 35 keep their
            ' names, labels 36 to 40 keep their designer text, and all forty clips are already
            ' assigned.
            txtFB40.Text = ds1.Tables(0).Rows(39).Item("PrincipleNameTech" + language).ToString

        Catch ex As Exception
            ' Closing here releases the connection before the message box blocks on the user.
            oledbConn.Close()
            ' The exception text appears in an information box titled Matrix+. The form still
            ' opens with whatever was filled before the failure.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
        ' This runs on both paths. After the Catch has already closed the connection, this second
        ' Close has no effect, because closing an OleDbConnection that is already closed is
        ' allowed.
        oledbConn.Close()
    End Sub

    ''' <summary>
    ''' Every label's click handler follows one pattern with its own number N. It maximizes frmMain,
    ''' minimizes this grid, and passes openDetail the full path
    ''' resource\html\&lt;_language&gt;\N.htm under the executable's folder. N must match the
    ''' label's number so that the page belongs to the same principle as the name and the clip.
    ''' </summary>
    Private Sub txtFB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB1.Click
        ' frmMain is reached through its default instance, so this acts on the application's main
        ' form.
        frmMain.WindowState = FormWindowState.Maximized
        ' Minimizing rather than closing keeps this form, with its loaded clips and names,
        ' available to come back to.
        Me.WindowState = FormWindowState.Minimized
        ' With _language "en" the path is <app folder>\resource\html\en\1.htm, the page for
        ' Rows(0) and 1.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "1" + ".htm")
    End Sub

    Private Sub txtFB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB2.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 2.htm pairs with Rows(1) and clip 2.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "2" + ".htm")
    End Sub

    Private Sub txtFB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB3.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 3.htm pairs with Rows(2) and clip 3.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "3" + ".htm")
    End Sub

    Private Sub txtFB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB4.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 4.htm pairs with Rows(3) and clip 4.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "4" + ".htm")
    End Sub

    Private Sub txtFB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB5.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 5.htm pairs with Rows(4) and clip 5.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "5" + ".htm")
    End Sub

    Private Sub txtFB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB6.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 6.htm pairs with Rows(5) and clip 6.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "6" + ".htm")
    End Sub

    Private Sub txtFB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB7.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 7.htm pairs with Rows(6) and clip 7.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "7" + ".htm")
    End Sub

    Private Sub txtFB8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB8.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 8.htm pairs with Rows(7) and clip 8.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "8" + ".htm")
    End Sub

    Private Sub txtFB9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB9.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 9.htm pairs with Rows(8) and clip 9.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "9" + ".htm")
    End Sub

    Private Sub txtFB10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB10.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 10.htm pairs with Rows(9) and clip 10.swf; the number is concatenated as text, so
        ' it has no padding.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "10" + ".htm")
    End Sub

    Private Sub txtFB11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB11.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 11.htm pairs with Rows(10) and clip 11.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "11" + ".htm")
    End Sub

    Private Sub txtFB12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB12.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 12.htm pairs with Rows(11) and clip 12.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "12" + ".htm")
    End Sub

    Private Sub txtFB13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB13.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 13.htm pairs with Rows(12) and clip 13.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "13" + ".htm")
    End Sub

    Private Sub txtFB14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB14.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 14.htm pairs with Rows(13) and clip 14.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "14" + ".htm")
    End Sub

    Private Sub txtFB15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB15.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 15.htm pairs with Rows(14) and clip 15.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "15" + ".htm")
    End Sub

    Private Sub txtFB16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB16.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 16.htm pairs with Rows(15) and clip 16.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "16" + ".htm")
    End Sub

    Private Sub txtFB17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB17.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 17.htm pairs with Rows(16) and clip 17.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "17" + ".htm")
    End Sub

    Private Sub txtFB18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB18.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 18.htm pairs with Rows(17) and clip 18.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "18" + ".htm")
    End Sub

    Private Sub txtFB19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB19.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 19.htm pairs with Rows(18) and clip 19.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "19" + ".htm")
    End Sub

    Private Sub txtFB20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB20.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 20.htm pairs with Rows(19) and clip 20.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "20" + ".htm")
    End Sub

    Private Sub txtFB21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB21.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 21.htm pairs with Rows(20) and clip 21.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "21" + ".htm")
    End Sub

    Private Sub txtFB22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB22.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 22.htm pairs with Rows(21) and clip 22.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "22" + ".htm")
    End Sub

    Private Sub txtFB23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB23.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 23.htm pairs with Rows(22) and clip 23.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "23" + ".htm")
    End Sub

    Private Sub txtFB24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB24.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 24.htm pairs with Rows(23) and clip 24.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "24" + ".htm")
    End Sub

    Private Sub txtFB25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB25.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 25.htm pairs with Rows(24) and clip 25.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "25" + ".htm")
    End Sub

    Private Sub txtFB26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB26.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 26.htm pairs with Rows(25) and clip 26.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "26" + ".htm")
    End Sub

    Private Sub txtFB27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB27.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 27.htm pairs with Rows(26) and clip 27.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "27" + ".htm")
    End Sub

    Private Sub txtFB28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB28.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 28.htm pairs with Rows(27) and clip 28.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "28" + ".htm")
    End Sub

    Private Sub txtFB29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB29.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 29.htm pairs with Rows(28) and clip 29.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "29" + ".htm")
    End Sub

    Private Sub txtFB30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB30.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 30.htm pairs with Rows(29) and clip 30.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "30" + ".htm")
    End Sub

    Private Sub txtFB31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB31.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 31.htm pairs with Rows(30) and clip 31.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "31" + ".htm")
    End Sub

    Private Sub txtFB32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB32.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 32.htm pairs with Rows(31) and clip 32.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "32" + ".htm")
    End Sub

    Private Sub txtFB33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB33.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 33.htm pairs with Rows(32) and clip 33.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "33" + ".htm")
    End Sub

    Private Sub txtFB34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB34.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 34.htm pairs with Rows(33) and clip 34.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "34" + ".htm")
    End Sub

    Private Sub txtFB35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB35.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 35.htm pairs with Rows(34) and clip 35.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "35" + ".htm")
    End Sub

    Private Sub txtFB36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB36.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 36.htm pairs with Rows(35) and clip 36.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "36" + ".htm")
    End Sub

    Private Sub txtFB37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB37.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 37.htm pairs with Rows(36) and clip 37.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "37" + ".htm")
    End Sub

    Private Sub txtFB38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB38.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 38.htm pairs with Rows(37) and clip 38.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "38" + ".htm")
    End Sub

    Private Sub txtFB39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB39.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 39.htm pairs with Rows(38) and clip 39.swf.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "39" + ".htm")
    End Sub

    Private Sub txtFB40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFB40.Click
        frmMain.WindowState = FormWindowState.Maximized
        Me.WindowState = FormWindowState.Minimized
        ' Page 40.htm pairs with Rows(39) and clip 40.swf, the last entry in the grid; with
        ' _language "en" it resolves to <app folder>\resource\html\en\40.htm.
        frmMain.openDetail(My.Application.Info.DirectoryPath + "\resource\html\" + _language + "\" + "40" + ".htm")
    End Sub

End Class
