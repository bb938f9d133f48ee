Partial Class frmBearInfo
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
    Friend WithEvents picBlackBear As System.Windows.Forms.PictureBox
    Friend WithEvents picBrownBear As System.Windows.Forms.PictureBox
    Friend WithEvents picWhiteBear As System.Windows.Forms.PictureBox
    Friend WithEvents lblWhatColor As System.Windows.Forms.Label
    Friend WithEvents lblBlack As System.Windows.Forms.Label
    Friend WithEvents lblBrown As System.Windows.Forms.Label
    Friend WithEvents lblWhite As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuProgram1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit1 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBearInfo))
        Me.picBlackBear = New System.Windows.Forms.PictureBox()
        Me.picBrownBear = New System.Windows.Forms.PictureBox()
        Me.picWhiteBear = New System.Windows.Forms.PictureBox()
        Me.lblWhatColor = New System.Windows.Forms.Label()
        Me.lblBlack = New System.Windows.Forms.Label()
        Me.lblBrown = New System.Windows.Forms.Label()
        Me.lblWhite = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.mnuProgram1 = New System.Windows.Forms.MenuItem()
        Me.mnuExit1 = New System.Windows.Forms.MenuItem()
        Me.SuspendLayout()
        '
        'picBlackBear
        '
        Me.picBlackBear.BackgroundImage = CType(resources.GetObject("picBlackBear.BackgroundImage"), System.Drawing.Image)
        Me.picBlackBear.Location = New System.Drawing.Point(64, 160)
        Me.picBlackBear.Name = "picBlackBear"
        Me.picBlackBear.Size = New System.Drawing.Size(88, 112)
        Me.picBlackBear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlackBear.TabIndex = 0
        Me.picBlackBear.TabStop = False
        '
        'picBrownBear
        '
        Me.picBrownBear.BackgroundImage = CType(resources.GetObject("picBrownBear.BackgroundImage"), System.Drawing.Image)
        Me.picBrownBear.Location = New System.Drawing.Point(256, 160)
        Me.picBrownBear.Name = "picBrownBear"
        Me.picBrownBear.Size = New System.Drawing.Size(100, 112)
        Me.picBrownBear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBrownBear.TabIndex = 1
        Me.picBrownBear.TabStop = False
        '
        'picWhiteBear
        '
        Me.picWhiteBear.BackgroundImage = CType(resources.GetObject("picWhiteBear.BackgroundImage"), System.Drawing.Image)
        Me.picWhiteBear.Location = New System.Drawing.Point(456, 168)
        Me.picWhiteBear.Name = "picWhiteBear"
        Me.picWhiteBear.Size = New System.Drawing.Size(88, 96)
        Me.picWhiteBear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWhiteBear.TabIndex = 2
        Me.picWhiteBear.TabStop = False
        '
        'lblWhatColor
        '
        Me.lblWhatColor.Font = New System.Drawing.Font("Snap ITC", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWhatColor.Location = New System.Drawing.Point(8, 56)
        Me.lblWhatColor.Name = "lblWhatColor"
        Me.lblWhatColor.Size = New System.Drawing.Size(600, 72)
        Me.lblWhatColor.TabIndex = 3
        Me.lblWhatColor.Text = "What color is your bear?"
        Me.lblWhatColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBlack
        '
        Me.lblBlack.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlack.Location = New System.Drawing.Point(0, 280)
        Me.lblBlack.Name = "lblBlack"
        Me.lblBlack.Size = New System.Drawing.Size(216, 56)
        Me.lblBlack.TabIndex = 4
        Me.lblBlack.Text = "Black"
        Me.lblBlack.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBrown
        '
        Me.lblBrown.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrown.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblBrown.Location = New System.Drawing.Point(200, 280)
        Me.lblBrown.Name = "lblBrown"
        Me.lblBrown.Size = New System.Drawing.Size(216, 56)
        Me.lblBrown.TabIndex = 5
        Me.lblBrown.Text = "Brown"
        Me.lblBrown.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWhite
        '
        Me.lblWhite.Font = New System.Drawing.Font("Snap ITC", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWhite.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblWhite.Location = New System.Drawing.Point(392, 280)
        Me.lblWhite.Name = "lblWhite"
        Me.lblWhite.Size = New System.Drawing.Size(216, 56)
        Me.lblWhite.TabIndex = 6
        Me.lblWhite.Text = "White"
        Me.lblWhite.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProgram1})
        '
        'mnuProgram1
        '
        Me.mnuProgram1.Index = 0
        Me.mnuProgram1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit1})
        Me.mnuProgram1.Text = "Program"
        '
        'mnuExit1
        '
        Me.mnuExit1.Index = 0
        Me.mnuExit1.Text = "Exit"
        '
        'frmBearInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(616, 341)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblWhite)
        Me.Controls.Add(Me.lblBrown)
        Me.Controls.Add(Me.lblBlack)
        Me.Controls.Add(Me.lblWhatColor)
        Me.Controls.Add(Me.picWhiteBear)
        Me.Controls.Add(Me.picBrownBear)
        Me.Controls.Add(Me.picBlackBear)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmBearInfo"
        Me.Text = "Bear Information"
        Me.ResumeLayout(False)

    End Sub

End Class
