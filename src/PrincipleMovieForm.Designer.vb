<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrincipleMovieForm
    Inherits System.Windows.Forms.Form

    ' Lays the forty principles out as a grid of eight columns and five rows, each cell principle
    ' N's clip (MyFBN) above its name (txtFBN).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MyFB1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB2 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB3 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB4 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB5 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB6 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB7 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB8 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB9 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB10 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB11 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB12 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB13 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB14 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB15 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB16 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB17 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB18 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB19 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB20 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB21 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB22 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB23 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB24 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB25 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB26 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB27 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB28 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB29 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB30 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB31 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB32 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB33 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB34 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB35 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB36 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB37 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB38 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB39 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MyFB40 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.txtFB1 = New System.Windows.Forms.Label
        Me.txtFB2 = New System.Windows.Forms.Label
        Me.txtFB3 = New System.Windows.Forms.Label
        Me.txtFB4 = New System.Windows.Forms.Label
        Me.txtFB5 = New System.Windows.Forms.Label
        Me.txtFB6 = New System.Windows.Forms.Label
        Me.txtFB7 = New System.Windows.Forms.Label
        Me.txtFB8 = New System.Windows.Forms.Label
        Me.txtFB9 = New System.Windows.Forms.Label
        Me.txtFB10 = New System.Windows.Forms.Label
        Me.txtFB11 = New System.Windows.Forms.Label
        Me.txtFB12 = New System.Windows.Forms.Label
        Me.txtFB13 = New System.Windows.Forms.Label
        Me.txtFB14 = New System.Windows.Forms.Label
        Me.txtFB15 = New System.Windows.Forms.Label
        Me.txtFB16 = New System.Windows.Forms.Label
        Me.txtFB17 = New System.Windows.Forms.Label
        Me.txtFB18 = New System.Windows.Forms.Label
        Me.txtFB19 = New System.Windows.Forms.Label
        Me.txtFB20 = New System.Windows.Forms.Label
        Me.txtFB21 = New System.Windows.Forms.Label
        Me.txtFB22 = New System.Windows.Forms.Label
        Me.txtFB23 = New System.Windows.Forms.Label
        Me.txtFB24 = New System.Windows.Forms.Label
        Me.txtFB25 = New System.Windows.Forms.Label
        Me.txtFB26 = New System.Windows.Forms.Label
        Me.txtFB27 = New System.Windows.Forms.Label
        Me.txtFB28 = New System.Windows.Forms.Label
        Me.txtFB29 = New System.Windows.Forms.Label
        Me.txtFB30 = New System.Windows.Forms.Label
        Me.txtFB31 = New System.Windows.Forms.Label
        Me.txtFB32 = New System.Windows.Forms.Label
        Me.txtFB33 = New System.Windows.Forms.Label
        Me.txtFB34 = New System.Windows.Forms.Label
        Me.txtFB35 = New System.Windows.Forms.Label
        Me.txtFB36 = New System.Windows.Forms.Label
        Me.txtFB37 = New System.Windows.Forms.Label
        Me.txtFB38 = New System.Windows.Forms.Label
        Me.txtFB39 = New System.Windows.Forms.Label
        Me.txtFB40 = New System.Windows.Forms.Label
        Dim players() As AxShockwaveFlashObjects.AxShockwaveFlash = {Me.MyFB1, Me.MyFB2, Me.MyFB3, Me.MyFB4, Me.MyFB5, Me.MyFB6, Me.MyFB7, Me.MyFB8, Me.MyFB9, Me.MyFB10,
            Me.MyFB11, Me.MyFB12, Me.MyFB13, Me.MyFB14, Me.MyFB15, Me.MyFB16, Me.MyFB17, Me.MyFB18, Me.MyFB19, Me.MyFB20,
            Me.MyFB21, Me.MyFB22, Me.MyFB23, Me.MyFB24, Me.MyFB25, Me.MyFB26, Me.MyFB27, Me.MyFB28, Me.MyFB29, Me.MyFB30,
            Me.MyFB31, Me.MyFB32, Me.MyFB33, Me.MyFB34, Me.MyFB35, Me.MyFB36, Me.MyFB37, Me.MyFB38, Me.MyFB39, Me.MyFB40}
        Dim names() As System.Windows.Forms.Label = {Me.txtFB1, Me.txtFB2, Me.txtFB3, Me.txtFB4, Me.txtFB5, Me.txtFB6, Me.txtFB7, Me.txtFB8, Me.txtFB9, Me.txtFB10,
            Me.txtFB11, Me.txtFB12, Me.txtFB13, Me.txtFB14, Me.txtFB15, Me.txtFB16, Me.txtFB17, Me.txtFB18, Me.txtFB19, Me.txtFB20,
            Me.txtFB21, Me.txtFB22, Me.txtFB23, Me.txtFB24, Me.txtFB25, Me.txtFB26, Me.txtFB27, Me.txtFB28, Me.txtFB29, Me.txtFB30,
            Me.txtFB31, Me.txtFB32, Me.txtFB33, Me.txtFB34, Me.txtFB35, Me.txtFB36, Me.txtFB37, Me.txtFB38, Me.txtFB39, Me.txtFB40}
        Me.SuspendLayout()
        For i As Integer = 0 To 39
            Dim cell As New System.Drawing.Point(8 + (i Mod 8) * 124, 8 + (i \ 8) * 134)
            CType(players(i), System.ComponentModel.ISupportInitialize).BeginInit()
            players(i).Location = cell
            players(i).Name = "MyFB" & (i + 1)
            players(i).Size = New System.Drawing.Size(116, 80)
            names(i).Cursor = System.Windows.Forms.Cursors.Hand
            names(i).ForeColor = System.Drawing.Color.Navy
            names(i).Location = New System.Drawing.Point(cell.X, cell.Y + 82)
            names(i).Name = "txtFB" & (i + 1)
            names(i).Size = New System.Drawing.Size(116, 48)
            names(i).Text = names(i).Name
            names(i).TextAlign = System.Drawing.ContentAlignment.TopCenter
            Me.Controls.Add(players(i))
            Me.Controls.Add(names(i))
            CType(players(i), System.ComponentModel.ISupportInitialize).EndInit()
        Next
        '
        'PrincipleMovieForm
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Name = "PrincipleMovieForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "40 Principles"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MyFB1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB2 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB3 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB4 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB5 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB6 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB7 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB8 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB9 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB10 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB11 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB12 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB13 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB14 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB15 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB16 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB17 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB18 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB19 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB20 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB21 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB22 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB23 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB24 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB25 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB26 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB27 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB28 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB29 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB30 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB31 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB32 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB33 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB34 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB35 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB36 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB37 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB38 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB39 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MyFB40 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents txtFB1 As System.Windows.Forms.Label
    Friend WithEvents txtFB2 As System.Windows.Forms.Label
    Friend WithEvents txtFB3 As System.Windows.Forms.Label
    Friend WithEvents txtFB4 As System.Windows.Forms.Label
    Friend WithEvents txtFB5 As System.Windows.Forms.Label
    Friend WithEvents txtFB6 As System.Windows.Forms.Label
    Friend WithEvents txtFB7 As System.Windows.Forms.Label
    Friend WithEvents txtFB8 As System.Windows.Forms.Label
    Friend WithEvents txtFB9 As System.Windows.Forms.Label
    Friend WithEvents txtFB10 As System.Windows.Forms.Label
    Friend WithEvents txtFB11 As System.Windows.Forms.Label
    Friend WithEvents txtFB12 As System.Windows.Forms.Label
    Friend WithEvents txtFB13 As System.Windows.Forms.Label
    Friend WithEvents txtFB14 As System.Windows.Forms.Label
    Friend WithEvents txtFB15 As System.Windows.Forms.Label
    Friend WithEvents txtFB16 As System.Windows.Forms.Label
    Friend WithEvents txtFB17 As System.Windows.Forms.Label
    Friend WithEvents txtFB18 As System.Windows.Forms.Label
    Friend WithEvents txtFB19 As System.Windows.Forms.Label
    Friend WithEvents txtFB20 As System.Windows.Forms.Label
    Friend WithEvents txtFB21 As System.Windows.Forms.Label
    Friend WithEvents txtFB22 As System.Windows.Forms.Label
    Friend WithEvents txtFB23 As System.Windows.Forms.Label
    Friend WithEvents txtFB24 As System.Windows.Forms.Label
    Friend WithEvents txtFB25 As System.Windows.Forms.Label
    Friend WithEvents txtFB26 As System.Windows.Forms.Label
    Friend WithEvents txtFB27 As System.Windows.Forms.Label
    Friend WithEvents txtFB28 As System.Windows.Forms.Label
    Friend WithEvents txtFB29 As System.Windows.Forms.Label
    Friend WithEvents txtFB30 As System.Windows.Forms.Label
    Friend WithEvents txtFB31 As System.Windows.Forms.Label
    Friend WithEvents txtFB32 As System.Windows.Forms.Label
    Friend WithEvents txtFB33 As System.Windows.Forms.Label
    Friend WithEvents txtFB34 As System.Windows.Forms.Label
    Friend WithEvents txtFB35 As System.Windows.Forms.Label
    Friend WithEvents txtFB36 As System.Windows.Forms.Label
    Friend WithEvents txtFB37 As System.Windows.Forms.Label
    Friend WithEvents txtFB38 As System.Windows.Forms.Label
    Friend WithEvents txtFB39 As System.Windows.Forms.Label
    Friend WithEvents txtFB40 As System.Windows.Forms.Label

End Class
