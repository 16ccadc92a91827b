Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Matrix_V3.FrmActivation
        End Sub
    End Class
End Namespace
