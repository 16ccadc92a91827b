Public Class frmSplashScreen

    ' FrmActivation also creates splash screens it never shows, so the timer starts only once the
    ' splash is on screen.
    Private Sub frmSplashScreen_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        frmMain.Show()
        Me.Close()
    End Sub
End Class
