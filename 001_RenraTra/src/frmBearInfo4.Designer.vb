Option Strict On
Option Explicit On

Partial Class frmBearInfo4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents picBearColorInfo As System.Windows.Forms.PictureBox
    Friend WithEvents picBearSizeInfo As System.Windows.Forms.PictureBox
    Friend WithEvents picBearAgeInfo As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuExit4 As System.Windows.Forms.MenuItem
    Friend WithEvents lblYourBearInfo As System.Windows.Forms.Label
    Friend WithEvents lblPlusSign As System.Windows.Forms.Label
    Friend WithEvents lblPlusSign2 As System.Windows.Forms.Label
    Friend WithEvents lblEqualSign As System.Windows.Forms.Label
    Friend WithEvents btnRestart As System.Windows.Forms.Button
    Friend WithEvents lblYourBear As System.Windows.Forms.Label
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents mnuProgram4 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.picBearColorInfo = New System.Windows.Forms.PictureBox
        Me.picBearSizeInfo = New System.Windows.Forms.PictureBox
        Me.picBearAgeInfo = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuProgram4 = New System.Windows.Forms.MenuItem
        Me.mnuExit4 = New System.Windows.Forms.MenuItem
        Me.lblYourBearInfo = New System.Windows.Forms.Label
        Me.lblPlusSign = New System.Windows.Forms.Label
        Me.lblPlusSign2 = New System.Windows.Forms.Label
        Me.lblEqualSign = New System.Windows.Forms.Label
        Me.lblYourBear = New System.Windows.Forms.Label
        Me.btnRestart = New System.Windows.Forms.Button
        Me.btnEnd = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'picBearColorInfo
        '
        Me.picBearColorInfo.Location = New System.Drawing.Point(16, 16)
        Me.picBearColorInfo.Name = "picBearColorInfo"
        Me.picBearColorInfo.Size = New System.Drawing.Size(100, 96)
        Me.picBearColorInfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBearColorInfo.TabIndex = 0
        Me.picBearColorInfo.TabStop = False
        '
        'picBearSizeInfo
        '
        Me.picBearSizeInfo.Location = New System.Drawing.Point(176, 16)
        Me.picBearSizeInfo.Name = "picBearSizeInfo"
        Me.picBearSizeInfo.Size = New System.Drawing.Size(100, 96)
        Me.picBearSizeInfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBearSizeInfo.TabIndex = 1
        Me.picBearSizeInfo.TabStop = False
        '
        'picBearAgeInfo
        '
        Me.picBearAgeInfo.Location = New System.Drawing.Point(336, 16)
        Me.picBearAgeInfo.Name = "picBearAgeInfo"
        Me.picBearAgeInfo.Size = New System.Drawing.Size(88, 96)
        Me.picBearAgeInfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBearAgeInfo.TabIndex = 2
        Me.picBearAgeInfo.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProgram4})
        Me.mnuProgram4.Index = 0
        Me.mnuProgram4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit4})
        Me.mnuProgram4.Text = "Program"
        Me.mnuExit4.Index = 0
        Me.mnuExit4.Text = "Exit"
        '
        'lblYourBearInfo
        '
        Me.lblYourBearInfo.Font = New System.Drawing.Font("Snap ITC", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourBearInfo.Location = New System.Drawing.Point(40, 160)
        Me.lblYourBearInfo.Name = "lblYourBearInfo"
        Me.lblYourBearInfo.Size = New System.Drawing.Size(552, 80)
        Me.lblYourBearInfo.TabIndex = 3
        Me.lblYourBearInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlusSign
        '
        Me.lblPlusSign.Font = New System.Drawing.Font("Snap ITC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlusSign.Location = New System.Drawing.Point(136, 56)
        Me.lblPlusSign.Name = "lblPlusSign"
        Me.lblPlusSign.Size = New System.Drawing.Size(24, 16)
        Me.lblPlusSign.TabIndex = 4
        Me.lblPlusSign.Text = "+"
        Me.lblPlusSign.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlusSign2
        '
        Me.lblPlusSign2.Font = New System.Drawing.Font("Snap ITC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlusSign2.Location = New System.Drawing.Point(296, 56)
        Me.lblPlusSign2.Name = "lblPlusSign2"
        Me.lblPlusSign2.Size = New System.Drawing.Size(16, 16)
        Me.lblPlusSign2.TabIndex = 5
        Me.lblPlusSign2.Text = "+"
        Me.lblPlusSign2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEqualSign
        '
        Me.lblEqualSign.Font = New System.Drawing.Font("Snap ITC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEqualSign.Location = New System.Drawing.Point(472, 56)
        Me.lblEqualSign.Name = "lblEqualSign"
        Me.lblEqualSign.Size = New System.Drawing.Size(16, 16)
        Me.lblEqualSign.TabIndex = 6
        Me.lblEqualSign.Text = "="
        Me.lblEqualSign.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYourBear
        '
        Me.lblYourBear.Font = New System.Drawing.Font("Snap ITC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourBear.Location = New System.Drawing.Point(504, 32)
        Me.lblYourBear.Name = "lblYourBear"
        Me.lblYourBear.Size = New System.Drawing.Size(100, 64)
        Me.lblYourBear.TabIndex = 7
        Me.lblYourBear.Text = "Your Bear!"
        '
        'btnRestart
        '
        Me.btnRestart.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestart.Location = New System.Drawing.Point(56, 264)
        Me.btnRestart.Name = "btnRestart"
        Me.btnRestart.Size = New System.Drawing.Size(240, 32)
        Me.btnRestart.TabIndex = 8
        Me.btnRestart.Text = "Enter Different Bear"
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(424, 264)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(72, 32)
        Me.btnEnd.TabIndex = 9
        Me.btnEnd.Text = "End"
        '
        'frmBearInfo4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(632, 305)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.btnRestart)
        Me.Controls.Add(Me.lblYourBear)
        Me.Controls.Add(Me.lblEqualSign)
        Me.Controls.Add(Me.lblPlusSign2)
        Me.Controls.Add(Me.lblPlusSign)
        Me.Controls.Add(Me.lblYourBearInfo)
        Me.Controls.Add(Me.picBearAgeInfo)
        Me.Controls.Add(Me.picBearSizeInfo)
        Me.Controls.Add(Me.picBearColorInfo)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmBearInfo4"
        Me.Text = "Bear Infomation"
        Me.ResumeLayout(False)

    End Sub

End Class
