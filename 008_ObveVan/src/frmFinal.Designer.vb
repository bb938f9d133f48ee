Option Explicit On 

Partial Class frmFinal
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
    Friend WithEvents btnCrossbow As System.Windows.Forms.Button
    Friend WithEvents btnMagnums As System.Windows.Forms.Button
    Friend WithEvents picWeapon As System.Windows.Forms.PictureBox
    Friend WithEvents btnMiniguns As System.Windows.Forms.Button
    Friend WithEvents btnMP5s As System.Windows.Forms.Button
    Friend WithEvents lblShoot As System.Windows.Forms.Label
    Friend WithEvents mnuMainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblAnswer As System.Windows.Forms.Label
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents picBlood As System.Windows.Forms.PictureBox
    Friend WithEvents mnuMenu As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInstruction As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMenuBackGround As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBlue As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRed As System.Windows.Forms.MenuItem
    Friend WithEvents mnuYellow As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGreen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReset As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBlood As System.Windows.Forms.MenuItem
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents btnResume As System.Windows.Forms.Button
    Friend WithEvents tmrTimer As System.Windows.Forms.Timer
    Friend WithEvents tmrBlood As System.Windows.Forms.Timer
    Friend WithEvents picShelf As System.Windows.Forms.PictureBox
    Friend WithEvents mnuLevel1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLevels As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLevel2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLevel3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLevel4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInsane As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPractice As System.Windows.Forms.MenuItem
    Friend WithEvents btnCheat As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmFinal))
        Me.mnuMainMenu = New System.Windows.Forms.MainMenu
        Me.mnuMenu = New System.Windows.Forms.MenuItem
        Me.mnuInstruction = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuMenuBackGround = New System.Windows.Forms.MenuItem
        Me.mnuBlue = New System.Windows.Forms.MenuItem
        Me.mnuRed = New System.Windows.Forms.MenuItem
        Me.mnuYellow = New System.Windows.Forms.MenuItem
        Me.mnuGreen = New System.Windows.Forms.MenuItem
        Me.mnuReset = New System.Windows.Forms.MenuItem
        Me.mnuLevels = New System.Windows.Forms.MenuItem
        Me.mnuPractice = New System.Windows.Forms.MenuItem
        Me.mnuLevel1 = New System.Windows.Forms.MenuItem
        Me.mnuLevel2 = New System.Windows.Forms.MenuItem
        Me.mnuLevel3 = New System.Windows.Forms.MenuItem
        Me.mnuLevel4 = New System.Windows.Forms.MenuItem
        Me.mnuInsane = New System.Windows.Forms.MenuItem
        Me.mnuBlood = New System.Windows.Forms.MenuItem
        Me.btnCrossbow = New System.Windows.Forms.Button
        Me.btnMagnums = New System.Windows.Forms.Button
        Me.picWeapon = New System.Windows.Forms.PictureBox
        Me.lblShoot = New System.Windows.Forms.Label
        Me.btnMiniguns = New System.Windows.Forms.Button
        Me.btnMP5s = New System.Windows.Forms.Button
        Me.picShelf = New System.Windows.Forms.PictureBox
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.pic6 = New System.Windows.Forms.PictureBox
        Me.pic11 = New System.Windows.Forms.PictureBox
        Me.pic8 = New System.Windows.Forms.PictureBox
        Me.pic7 = New System.Windows.Forms.PictureBox
        Me.pic3 = New System.Windows.Forms.PictureBox
        Me.pic12 = New System.Windows.Forms.PictureBox
        Me.pic4 = New System.Windows.Forms.PictureBox
        Me.pic10 = New System.Windows.Forms.PictureBox
        Me.pic5 = New System.Windows.Forms.PictureBox
        Me.pic2 = New System.Windows.Forms.PictureBox
        Me.pic9 = New System.Windows.Forms.PictureBox
        Me.lblText = New System.Windows.Forms.Label
        Me.lblAnswer = New System.Windows.Forms.Label
        Me.tmrTimer = New System.Windows.Forms.Timer(Me.components)
        Me.picBlood = New System.Windows.Forms.PictureBox
        Me.btnPause = New System.Windows.Forms.Button
        Me.btnResume = New System.Windows.Forms.Button
        Me.tmrBlood = New System.Windows.Forms.Timer(Me.components)
        Me.btnCheat = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMenu, Me.mnuMenuBackGround, Me.mnuLevels, Me.mnuBlood})
        '
        'mnuMenu
        '
        Me.mnuMenu.Index = 0
        Me.mnuMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInstruction, Me.mnuExit})
        Me.mnuMenu.Text = "Menu"
        '
        'mnuInstruction
        '
        Me.mnuInstruction.Index = 0
        Me.mnuInstruction.Text = "Instructions"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 1
        Me.mnuExit.Text = "Exit"
        '
        'mnuMenuBackGround
        '
        Me.mnuMenuBackGround.Index = 1
        Me.mnuMenuBackGround.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBlue, Me.mnuRed, Me.mnuYellow, Me.mnuGreen, Me.mnuReset})
        Me.mnuMenuBackGround.Text = "BackGround"
        '
        'mnuBlue
        '
        Me.mnuBlue.Index = 0
        Me.mnuBlue.Text = "Blue"
        '
        'mnuRed
        '
        Me.mnuRed.Index = 1
        Me.mnuRed.Text = "Red"
        '
        'mnuYellow
        '
        Me.mnuYellow.Index = 2
        Me.mnuYellow.Text = "Yellow"
        '
        'mnuGreen
        '
        Me.mnuGreen.Index = 3
        Me.mnuGreen.Text = "Green"
        '
        'mnuReset
        '
        Me.mnuReset.Index = 4
        Me.mnuReset.Text = "Reset"
        '
        'mnuLevels
        '
        Me.mnuLevels.Index = 2
        Me.mnuLevels.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPractice, Me.mnuLevel1, Me.mnuLevel2, Me.mnuLevel3, Me.mnuLevel4, Me.mnuInsane})
        Me.mnuLevels.Text = "Levels"
        '
        'mnuPractice
        '
        Me.mnuPractice.Index = 0
        Me.mnuPractice.Text = "Practice"
        '
        'mnuLevel1
        '
        Me.mnuLevel1.Index = 1
        Me.mnuLevel1.Text = "Level 1"
        '
        'mnuLevel2
        '
        Me.mnuLevel2.Index = 2
        Me.mnuLevel2.Text = "Level 2"
        '
        'mnuLevel3
        '
        Me.mnuLevel3.Index = 3
        Me.mnuLevel3.Text = "Level 3"
        '
        'mnuLevel4
        '
        Me.mnuLevel4.Index = 4
        Me.mnuLevel4.Text = "Level 4"
        '
        'mnuInsane
        '
        Me.mnuInsane.Index = 5
        Me.mnuInsane.Text = "Insane"
        '
        'mnuBlood
        '
        Me.mnuBlood.Index = 3
        Me.mnuBlood.Text = "Blood"
        '
        'btnCrossbow
        '
        Me.btnCrossbow.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnCrossbow.Font = New System.Drawing.Font("Papyrus", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCrossbow.ForeColor = System.Drawing.SystemColors.Info
        Me.btnCrossbow.Location = New System.Drawing.Point(32, 232)
        Me.btnCrossbow.Name = "btnCrossbow"
        Me.btnCrossbow.Size = New System.Drawing.Size(112, 64)
        Me.btnCrossbow.TabIndex = 2
        Me.btnCrossbow.Text = "Crossbow"
        '
        'btnMagnums
        '
        Me.btnMagnums.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnMagnums.Font = New System.Drawing.Font("Felix Titling", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMagnums.ForeColor = System.Drawing.SystemColors.Info
        Me.btnMagnums.Location = New System.Drawing.Point(448, 232)
        Me.btnMagnums.Name = "btnMagnums"
        Me.btnMagnums.Size = New System.Drawing.Size(112, 64)
        Me.btnMagnums.TabIndex = 3
        Me.btnMagnums.Text = "Magnums"
        '
        'picWeapon
        '
        Me.picWeapon.Image = CType(resources.GetObject("picWeapon.Image"), System.Drawing.Image)
        Me.picWeapon.Location = New System.Drawing.Point(200, 248)
        Me.picWeapon.Name = "picWeapon"
        Me.picWeapon.Size = New System.Drawing.Size(192, 136)
        Me.picWeapon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picWeapon.TabIndex = 3
        Me.picWeapon.TabStop = False
        '
        'lblShoot
        '
        Me.lblShoot.Font = New System.Drawing.Font("Old English Text MT", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShoot.ForeColor = System.Drawing.Color.Gold
        Me.lblShoot.Location = New System.Drawing.Point(32, 0)
        Me.lblShoot.Name = "lblShoot"
        Me.lblShoot.Size = New System.Drawing.Size(536, 56)
        Me.lblShoot.TabIndex = 4
        Me.lblShoot.Text = "Shoot the Cans!"
        Me.lblShoot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMiniguns
        '
        Me.btnMiniguns.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnMiniguns.Font = New System.Drawing.Font("Copperplate Gothic Bold", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMiniguns.ForeColor = System.Drawing.SystemColors.Info
        Me.btnMiniguns.Location = New System.Drawing.Point(32, 320)
        Me.btnMiniguns.Name = "btnMiniguns"
        Me.btnMiniguns.Size = New System.Drawing.Size(112, 64)
        Me.btnMiniguns.TabIndex = 4
        Me.btnMiniguns.Text = "Miniguns"
        '
        'btnMP5s
        '
        Me.btnMP5s.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnMP5s.Font = New System.Drawing.Font("Stencil", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMP5s.ForeColor = System.Drawing.SystemColors.Info
        Me.btnMP5s.Location = New System.Drawing.Point(448, 320)
        Me.btnMP5s.Name = "btnMP5s"
        Me.btnMP5s.Size = New System.Drawing.Size(112, 64)
        Me.btnMP5s.TabIndex = 5
        Me.btnMP5s.Text = "Dual MP5s"
        '
        'picShelf
        '
        Me.picShelf.Cursor = System.Windows.Forms.Cursors.Cross
        Me.picShelf.Image = CType(resources.GetObject("picShelf.Image"), System.Drawing.Image)
        Me.picShelf.Location = New System.Drawing.Point(72, 80)
        Me.picShelf.Name = "picShelf"
        Me.picShelf.Size = New System.Drawing.Size(440, 136)
        Me.picShelf.TabIndex = 7
        Me.picShelf.TabStop = False
        '
        'pic1
        '
        Me.pic1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        Me.pic1.Location = New System.Drawing.Point(112, 96)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(32, 32)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 8
        Me.pic1.TabStop = False
        Me.pic1.Visible = False
        '
        'pic6
        '
        Me.pic6.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic6.Image = CType(resources.GetObject("pic6.Image"), System.Drawing.Image)
        Me.pic6.Location = New System.Drawing.Point(240, 136)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(32, 32)
        Me.pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic6.TabIndex = 11
        Me.pic6.TabStop = False
        Me.pic6.Visible = False
        '
        'pic11
        '
        Me.pic11.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic11.Image = CType(resources.GetObject("pic11.Image"), System.Drawing.Image)
        Me.pic11.Location = New System.Drawing.Point(352, 168)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(32, 40)
        Me.pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic11.TabIndex = 13
        Me.pic11.TabStop = False
        Me.pic11.Visible = False
        '
        'pic8
        '
        Me.pic8.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic8.Image = CType(resources.GetObject("pic8.Image"), System.Drawing.Image)
        Me.pic8.Location = New System.Drawing.Point(120, 176)
        Me.pic8.Name = "pic8"
        Me.pic8.Size = New System.Drawing.Size(32, 40)
        Me.pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic8.TabIndex = 14
        Me.pic8.TabStop = False
        Me.pic8.Visible = False
        '
        'pic7
        '
        Me.pic7.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic7.Image = CType(resources.GetObject("pic7.Image"), System.Drawing.Image)
        Me.pic7.Location = New System.Drawing.Point(448, 128)
        Me.pic7.Name = "pic7"
        Me.pic7.Size = New System.Drawing.Size(32, 40)
        Me.pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic7.TabIndex = 17
        Me.pic7.TabStop = False
        Me.pic7.Visible = False
        '
        'pic3
        '
        Me.pic3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic3.Image = CType(resources.GetObject("pic3.Image"), System.Drawing.Image)
        Me.pic3.Location = New System.Drawing.Point(352, 88)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(32, 40)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3.TabIndex = 18
        Me.pic3.TabStop = False
        Me.pic3.Visible = False
        '
        'pic12
        '
        Me.pic12.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic12.Image = CType(resources.GetObject("pic12.Image"), System.Drawing.Image)
        Me.pic12.Location = New System.Drawing.Point(472, 176)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(32, 40)
        Me.pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic12.TabIndex = 20
        Me.pic12.TabStop = False
        Me.pic12.Visible = False
        '
        'pic4
        '
        Me.pic4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic4.Image = CType(resources.GetObject("pic4.Image"), System.Drawing.Image)
        Me.pic4.Location = New System.Drawing.Point(480, 88)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(32, 40)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4.TabIndex = 22
        Me.pic4.TabStop = False
        Me.pic4.Visible = False
        '
        'pic10
        '
        Me.pic10.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic10.Image = CType(resources.GetObject("pic10.Image"), System.Drawing.Image)
        Me.pic10.Location = New System.Drawing.Point(280, 176)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(32, 40)
        Me.pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic10.TabIndex = 23
        Me.pic10.TabStop = False
        Me.pic10.Visible = False
        '
        'pic5
        '
        Me.pic5.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic5.Image = CType(resources.GetObject("pic5.Image"), System.Drawing.Image)
        Me.pic5.Location = New System.Drawing.Point(160, 136)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(32, 40)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic5.TabIndex = 24
        Me.pic5.TabStop = False
        Me.pic5.Visible = False
        '
        'pic2
        '
        Me.pic2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic2.Image = CType(resources.GetObject("pic2.Image"), System.Drawing.Image)
        Me.pic2.Location = New System.Drawing.Point(248, 88)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(32, 40)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 25
        Me.pic2.TabStop = False
        Me.pic2.Visible = False
        '
        'pic9
        '
        Me.pic9.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pic9.Image = CType(resources.GetObject("pic9.Image"), System.Drawing.Image)
        Me.pic9.Location = New System.Drawing.Point(184, 176)
        Me.pic9.Name = "pic9"
        Me.pic9.Size = New System.Drawing.Size(32, 40)
        Me.pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic9.TabIndex = 26
        Me.pic9.TabStop = False
        Me.pic9.Visible = False
        '
        'lblText
        '
        Me.lblText.BackColor = System.Drawing.Color.OrangeRed
        Me.lblText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblText.Font = New System.Drawing.Font("Gill Sans MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.ForeColor = System.Drawing.Color.Black
        Me.lblText.Location = New System.Drawing.Point(0, 48)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(88, 23)
        Me.lblText.TabIndex = 29
        Me.lblText.Text = " Cans Left:  "
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAnswer
        '
        Me.lblAnswer.BackColor = System.Drawing.Color.OrangeRed
        Me.lblAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnswer.Font = New System.Drawing.Font("Gill Sans MT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer.ForeColor = System.Drawing.Color.Black
        Me.lblAnswer.Location = New System.Drawing.Point(88, 48)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(40, 23)
        Me.lblAnswer.TabIndex = 30
        Me.lblAnswer.Text = "12"
        Me.lblAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrTimer
        '
        Me.tmrTimer.Interval = 800
        '
        'picBlood
        '
        Me.picBlood.BackColor = System.Drawing.Color.Transparent
        Me.picBlood.Location = New System.Drawing.Point(0, 0)
        Me.picBlood.Name = "picBlood"
        Me.picBlood.Size = New System.Drawing.Size(616, 408)
        Me.picBlood.TabIndex = 31
        Me.picBlood.TabStop = False
        '
        'btnPause
        '
        Me.btnPause.Font = New System.Drawing.Font("Tw Cen MT Condensed Extra Bold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.ForeColor = System.Drawing.Color.Peru
        Me.btnPause.Location = New System.Drawing.Point(480, 0)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(112, 24)
        Me.btnPause.TabIndex = 1
        Me.btnPause.Text = "Pause"
        '
        'btnResume
        '
        Me.btnResume.Font = New System.Drawing.Font("Tw Cen MT Condensed Extra Bold", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResume.ForeColor = System.Drawing.Color.Peru
        Me.btnResume.Location = New System.Drawing.Point(240, 48)
        Me.btnResume.Name = "btnResume"
        Me.btnResume.Size = New System.Drawing.Size(112, 24)
        Me.btnResume.TabIndex = 0
        Me.btnResume.Text = "Start"
        '
        'tmrBlood
        '
        Me.tmrBlood.Enabled = True
        Me.tmrBlood.Interval = 200
        '
        'btnCheat
        '
        Me.btnCheat.BackColor = System.Drawing.Color.Transparent
        Me.btnCheat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheat.ForeColor = System.Drawing.Color.Black
        Me.btnCheat.Location = New System.Drawing.Point(0, 192)
        Me.btnCheat.Name = "btnCheat"
        Me.btnCheat.Size = New System.Drawing.Size(64, 23)
        Me.btnCheat.TabIndex = 99999999
        Me.btnCheat.Text = "Cheat"
        '
        'frmFinal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(584, 401)
        Me.Controls.Add(Me.btnCheat)
        Me.Controls.Add(Me.btnResume)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.lblAnswer)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.pic9)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.pic5)
        Me.Controls.Add(Me.pic10)
        Me.Controls.Add(Me.pic4)
        Me.Controls.Add(Me.pic12)
        Me.Controls.Add(Me.pic3)
        Me.Controls.Add(Me.pic7)
        Me.Controls.Add(Me.pic8)
        Me.Controls.Add(Me.pic11)
        Me.Controls.Add(Me.pic6)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.picShelf)
        Me.Controls.Add(Me.btnMP5s)
        Me.Controls.Add(Me.btnMiniguns)
        Me.Controls.Add(Me.lblShoot)
        Me.Controls.Add(Me.picWeapon)
        Me.Controls.Add(Me.btnMagnums)
        Me.Controls.Add(Me.btnCrossbow)
        Me.Controls.Add(Me.picBlood)
        Me.Menu = Me.mnuMainMenu
        Me.Name = "frmFinal"
        Me.Text = "Shoot The Cans!"
        Me.ResumeLayout(False)

    End Sub

End Class
