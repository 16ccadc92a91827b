<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmActivation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmActivation))
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel3 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha3 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha4 = New BlueActivity.Controls.ColorWithAlpha
        Me.btnTry = New EnhancedGlassButton.GlassButton
        Me.btnTrialExit = New EnhancedGlassButton.GlassButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.ColorWithAlpha5 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha6 = New BlueActivity.Controls.ColorWithAlpha
        Me.Panel5 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha7 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha8 = New BlueActivity.Controls.ColorWithAlpha
        Me.rdoSpaMX = New System.Windows.Forms.RadioButton
        Me.btnGo = New EnhancedGlassButton.GlassButton
        Me.btnExit = New EnhancedGlassButton.GlassButton
        Me.ChkBoxAlwaysShow = New System.Windows.Forms.CheckBox
        Me.rdoSpanish = New System.Windows.Forms.RadioButton
        Me.rdoTurkish = New System.Windows.Forms.RadioButton
        Me.rdoChinese = New System.Windows.Forms.RadioButton
        Me.rdoJapanese = New System.Windows.Forms.RadioButton
        Me.rdoGerman = New System.Windows.Forms.RadioButton
        Me.rdoEnglish = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.logoShock = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logoShock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = 255
        Me.ColorWithAlpha1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha1.Parent = Nothing
        '
        'ColorWithAlpha2
        '
        Me.ColorWithAlpha2.Alpha = 255
        Me.ColorWithAlpha2.Color = System.Drawing.Color.White
        Me.ColorWithAlpha2.Parent = Nothing
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "Help_ico_8.ico")
        Me.ImageList4.Images.SetKeyName(1, "1_ico_5.ico")
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "0104.ico")
        Me.ImageList1.Images.SetKeyName(1, "0110.ico")
        Me.ImageList1.Images.SetKeyName(2, "arrowright_green_64_h.ico")
        Me.ImageList1.Images.SetKeyName(3, "arrowleft_green_64_h.ico")
        Me.ImageList1.Images.SetKeyName(4, "copy_clipboard_64_h.ico")
        Me.ImageList1.Images.SetKeyName(5, "paste_clipboard_64_h.ico")
        Me.ImageList1.Images.SetKeyName(6, "0066.ico")
        Me.ImageList1.Images.SetKeyName(7, "Error.ico")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label10.Location = New System.Drawing.Point(194, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(358, 26)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "TRIZ Conflict Resolution Software"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Border = True
        Me.Panel3.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel3.Colors.Add(Me.ColorWithAlpha3)
        Me.Panel3.Colors.Add(Me.ColorWithAlpha4)
        Me.Panel3.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.Panel3.Controls.Add(Me.btnTry)
        Me.Panel3.Controls.Add(Me.btnTrialExit)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.CornerRadius = 20
        Me.Panel3.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.Panel3.Gradient = True
        Me.Panel3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Panel3.GradientOffset = 1.0!
        Me.Panel3.GradientSize = New System.Drawing.Size(0, 0)
        Me.Panel3.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.Panel3.Grayscale = False
        Me.Panel3.Image = Nothing
        Me.Panel3.ImageAlpha = 75
        Me.Panel3.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.Panel3.ImagePosition = BlueActivity.Controls.ImagePosition.LeftTop
        Me.Panel3.ImageSize = New System.Drawing.Size(48, 48)
        Me.Panel3.Location = New System.Drawing.Point(145, 127)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Rounded = True
        Me.Panel3.Size = New System.Drawing.Size(420, 300)
        Me.Panel3.TabIndex = 23
        '
        'ColorWithAlpha3
        '
        Me.ColorWithAlpha3.Alpha = 255
        Me.ColorWithAlpha3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha3.Parent = Me.Panel3
        '
        'ColorWithAlpha4
        '
        Me.ColorWithAlpha4.Alpha = 255
        Me.ColorWithAlpha4.Color = System.Drawing.Color.White
        Me.ColorWithAlpha4.Parent = Me.Panel3
        '
        'btnTry
        '
        Me.btnTry.BackColor = System.Drawing.Color.Purple
        Me.btnTry.CornerRadius = 15
        Me.btnTry.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTry.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTry.ImageIndex = 2
        Me.btnTry.ImageList = Me.ImageList1
        Me.btnTry.Location = New System.Drawing.Point(314, 239)
        Me.btnTry.Name = "btnTry"
        Me.btnTry.Size = New System.Drawing.Size(96, 33)
        Me.btnTry.TabIndex = 35
        Me.btnTry.Text = "Go"
        '
        'btnTrialExit
        '
        Me.btnTrialExit.BackColor = System.Drawing.Color.Purple
        Me.btnTrialExit.CornerRadius = 15
        Me.btnTrialExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrialExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTrialExit.ImageIndex = 7
        Me.btnTrialExit.ImageList = Me.ImageList1
        Me.btnTrialExit.Location = New System.Drawing.Point(210, 239)
        Me.btnTrialExit.Name = "btnTrialExit"
        Me.btnTrialExit.Size = New System.Drawing.Size(96, 33)
        Me.btnTrialExit.TabIndex = 34
        Me.btnTrialExit.Text = "Exit"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(19, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(388, 135)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Label 1"
        '
        'ColorWithAlpha5
        '
        Me.ColorWithAlpha5.Alpha = 255
        Me.ColorWithAlpha5.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha5.Parent = Nothing
        '
        'ColorWithAlpha6
        '
        Me.ColorWithAlpha6.Alpha = 255
        Me.ColorWithAlpha6.Color = System.Drawing.Color.White
        Me.ColorWithAlpha6.Parent = Nothing
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Border = True
        Me.Panel5.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel5.Colors.Add(Me.ColorWithAlpha7)
        Me.Panel5.Colors.Add(Me.ColorWithAlpha8)
        Me.Panel5.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.Panel5.Controls.Add(Me.rdoSpaMX)
        Me.Panel5.Controls.Add(Me.btnGo)
        Me.Panel5.Controls.Add(Me.btnExit)
        Me.Panel5.Controls.Add(Me.ChkBoxAlwaysShow)
        Me.Panel5.Controls.Add(Me.rdoSpanish)
        Me.Panel5.Controls.Add(Me.rdoTurkish)
        Me.Panel5.Controls.Add(Me.rdoChinese)
        Me.Panel5.Controls.Add(Me.rdoJapanese)
        Me.Panel5.Controls.Add(Me.rdoGerman)
        Me.Panel5.Controls.Add(Me.rdoEnglish)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.CornerRadius = 20
        Me.Panel5.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.Panel5.Gradient = True
        Me.Panel5.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Panel5.GradientOffset = 1.0!
        Me.Panel5.GradientSize = New System.Drawing.Size(0, 0)
        Me.Panel5.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.Panel5.Grayscale = False
        Me.Panel5.Image = Nothing
        Me.Panel5.ImageAlpha = 75
        Me.Panel5.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.Panel5.ImagePosition = BlueActivity.Controls.ImagePosition.LeftTop
        Me.Panel5.ImageSize = New System.Drawing.Size(48, 48)
        Me.Panel5.Location = New System.Drawing.Point(145, 127)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Rounded = True
        Me.Panel5.Size = New System.Drawing.Size(420, 300)
        Me.Panel5.TabIndex = 25
        '
        'ColorWithAlpha7
        '
        Me.ColorWithAlpha7.Alpha = 255
        Me.ColorWithAlpha7.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha7.Parent = Me.Panel5
        '
        'ColorWithAlpha8
        '
        Me.ColorWithAlpha8.Alpha = 255
        Me.ColorWithAlpha8.Color = System.Drawing.Color.White
        Me.ColorWithAlpha8.Parent = Me.Panel5
        '
        'rdoSpaMX
        '
        Me.rdoSpaMX.AutoSize = True
        Me.rdoSpaMX.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSpaMX.ForeColor = System.Drawing.Color.Navy
        Me.rdoSpaMX.Location = New System.Drawing.Point(54, 200)
        Me.rdoSpaMX.Name = "rdoSpaMX"
        Me.rdoSpaMX.Size = New System.Drawing.Size(230, 33)
        Me.rdoSpaMX.TabIndex = 40
        Me.rdoSpaMX.Text = "Spanish (Mexico)"
        Me.rdoSpaMX.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.BackColor = System.Drawing.Color.Purple
        Me.btnGo.CornerRadius = 15
        Me.btnGo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGo.ImageKey = "arrowright_green_64_h.ico"
        Me.btnGo.ImageList = Me.ImageList1
        Me.btnGo.Location = New System.Drawing.Point(314, 239)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(96, 33)
        Me.btnGo.TabIndex = 39
        Me.btnGo.Text = "Go"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Purple
        Me.btnExit.CornerRadius = 15
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.ImageKey = "Error.ico"
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(210, 239)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 33)
        Me.btnExit.TabIndex = 38
        Me.btnExit.Text = "Exit"
        '
        'ChkBoxAlwaysShow
        '
        Me.ChkBoxAlwaysShow.AutoSize = True
        Me.ChkBoxAlwaysShow.ForeColor = System.Drawing.Color.Black
        Me.ChkBoxAlwaysShow.Location = New System.Drawing.Point(33, 278)
        Me.ChkBoxAlwaysShow.Name = "ChkBoxAlwaysShow"
        Me.ChkBoxAlwaysShow.Size = New System.Drawing.Size(313, 18)
        Me.ChkBoxAlwaysShow.TabIndex = 32
        Me.ChkBoxAlwaysShow.Text = "Always show language selection menu at program start-up"
        Me.ChkBoxAlwaysShow.UseVisualStyleBackColor = True
        '
        'rdoSpanish
        '
        Me.rdoSpanish.AutoSize = True
        Me.rdoSpanish.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSpanish.ForeColor = System.Drawing.Color.Navy
        Me.rdoSpanish.Location = New System.Drawing.Point(210, 155)
        Me.rdoSpanish.Name = "rdoSpanish"
        Me.rdoSpanish.Size = New System.Drawing.Size(125, 33)
        Me.rdoSpanish.TabIndex = 31
        Me.rdoSpanish.Text = "Spanish"
        Me.rdoSpanish.UseVisualStyleBackColor = True
        '
        'rdoTurkish
        '
        Me.rdoTurkish.AutoSize = True
        Me.rdoTurkish.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoTurkish.ForeColor = System.Drawing.Color.Navy
        Me.rdoTurkish.Location = New System.Drawing.Point(211, 116)
        Me.rdoTurkish.Name = "rdoTurkish"
        Me.rdoTurkish.Size = New System.Drawing.Size(118, 33)
        Me.rdoTurkish.TabIndex = 30
        Me.rdoTurkish.Text = "Turkish"
        Me.rdoTurkish.UseVisualStyleBackColor = True
        '
        'rdoChinese
        '
        Me.rdoChinese.AutoSize = True
        Me.rdoChinese.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoChinese.ForeColor = System.Drawing.Color.Navy
        Me.rdoChinese.Location = New System.Drawing.Point(211, 74)
        Me.rdoChinese.Name = "rdoChinese"
        Me.rdoChinese.Size = New System.Drawing.Size(124, 33)
        Me.rdoChinese.TabIndex = 29
        Me.rdoChinese.Text = "Chinese"
        Me.rdoChinese.UseVisualStyleBackColor = True
        '
        'rdoJapanese
        '
        Me.rdoJapanese.AutoSize = True
        Me.rdoJapanese.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoJapanese.ForeColor = System.Drawing.Color.Navy
        Me.rdoJapanese.Location = New System.Drawing.Point(55, 155)
        Me.rdoJapanese.Name = "rdoJapanese"
        Me.rdoJapanese.Size = New System.Drawing.Size(139, 33)
        Me.rdoJapanese.TabIndex = 28
        Me.rdoJapanese.Text = "Japanese"
        Me.rdoJapanese.UseVisualStyleBackColor = True
        '
        'rdoGerman
        '
        Me.rdoGerman.AutoSize = True
        Me.rdoGerman.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoGerman.ForeColor = System.Drawing.Color.Navy
        Me.rdoGerman.Location = New System.Drawing.Point(55, 113)
        Me.rdoGerman.Name = "rdoGerman"
        Me.rdoGerman.Size = New System.Drawing.Size(121, 33)
        Me.rdoGerman.TabIndex = 27
        Me.rdoGerman.Text = "German"
        Me.rdoGerman.UseVisualStyleBackColor = True
        '
        'rdoEnglish
        '
        Me.rdoEnglish.AutoSize = True
        Me.rdoEnglish.Checked = True
        Me.rdoEnglish.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoEnglish.ForeColor = System.Drawing.Color.Navy
        Me.rdoEnglish.Location = New System.Drawing.Point(57, 74)
        Me.rdoEnglish.Name = "rdoEnglish"
        Me.rdoEnglish.Size = New System.Drawing.Size(119, 33)
        Me.rdoEnglish.TabIndex = 26
        Me.rdoEnglish.TabStop = True
        Me.rdoEnglish.Text = "English"
        Me.rdoEnglish.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(28, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(343, 29)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Select default language to use:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(151, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(264, 79)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'logoShock
        '
        Me.logoShock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.logoShock.Enabled = True
        Me.logoShock.Location = New System.Drawing.Point(0, 0)
        Me.logoShock.Name = "logoShock"
        Me.logoShock.OcxState = CType(resources.GetObject("logoShock.OcxState"), System.Windows.Forms.AxHost.State)
        Me.logoShock.Size = New System.Drawing.Size(140, 198)
        Me.logoShock.TabIndex = 21
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.logoShock)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(140, 198)
        Me.Panel1.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 407)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 32)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "V4.1.5 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TRIAL VERSION"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(594, 448)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(600, 480)
        Me.MinimumSize = New System.Drawing.Size(600, 480)
        Me.Name = "FrmActivation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matrix+ TRIZ Conflict Resolution Software (TRIAL VERSION)"
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logoShock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha3 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha4 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorWithAlpha5 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha6 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents Panel5 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha7 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha8 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rdoSpanish As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTurkish As System.Windows.Forms.RadioButton
    Friend WithEvents rdoChinese As System.Windows.Forms.RadioButton
    Friend WithEvents rdoJapanese As System.Windows.Forms.RadioButton
    Friend WithEvents rdoGerman As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEnglish As System.Windows.Forms.RadioButton
    Friend WithEvents ChkBoxAlwaysShow As System.Windows.Forms.CheckBox
    Friend WithEvents btnTry As EnhancedGlassButton.GlassButton
    Friend WithEvents btnTrialExit As EnhancedGlassButton.GlassButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnGo As EnhancedGlassButton.GlassButton
    Friend WithEvents btnExit As EnhancedGlassButton.GlassButton
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents logoShock As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoSpaMX As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
