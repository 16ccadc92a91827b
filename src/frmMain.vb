Public Class frmMain

    ' The help pages of a language lie in the folder named by its code; PrincipleMovieForm turns
    ' English ("") into "en".
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        _language = language
    End Sub

    ' FrmActivation stays hidden behind the main window, so closing the main window ends the program.
    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub btnPrinciples_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrinciples.Click
        PrincipleMovieForm.WindowState = FormWindowState.Normal
        PrincipleMovieForm.Show()
    End Sub

    Public Sub openDetail(ByVal path As String)
        WebBrowser1.Navigate(path)
    End Sub
End Class
