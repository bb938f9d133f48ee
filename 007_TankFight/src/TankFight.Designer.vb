Partial Class TankFight

Friend WithEvents btnFight As System.Windows.Forms.Button
Friend WithEvents ColorChooser As System.Windows.Forms.ColorDialog
Friend WithEvents lblP1 As System.Windows.Forms.Label
Friend WithEvents lblScore1 As System.Windows.Forms.Label
Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
Friend WithEvents lblP2 As System.Windows.Forms.Label
Friend WithEvents lblScore2 As System.Windows.Forms.Label
Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLoad As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInstructions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents Open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuColor1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuColor2 As System.Windows.Forms.MenuItem

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnFight = New System.Windows.Forms.Button
        Me.ColorChooser = New System.Windows.Forms.ColorDialog
        Me.lblP1 = New System.Windows.Forms.Label
        Me.lblScore1 = New System.Windows.Forms.Label
        Me.lblP2 = New System.Windows.Forms.Label
        Me.lblScore2 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.mnuLoad = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuInstructions = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.Open = New System.Windows.Forms.OpenFileDialog
        Me.Save = New System.Windows.Forms.SaveFileDialog
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuColor1 = New System.Windows.Forms.MenuItem
        Me.mnuColor2 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'btnFight
        '
        Me.btnFight.BackColor = System.Drawing.Color.MidnightBlue
        Me.btnFight.Font = New System.Drawing.Font("Wide Latin", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFight.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnFight.Location = New System.Drawing.Point(8, 64)
        Me.btnFight.Name = "btnFight"
        Me.btnFight.Size = New System.Drawing.Size(128, 80)
        Me.btnFight.TabIndex = 2
        Me.btnFight.Text = "Fight"
        '
        'lblP1
        '
        Me.lblP1.Location = New System.Drawing.Point(144, 32)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(136, 16)
        Me.lblP1.TabIndex = 3
        '
        'lblScore1
        '
        Me.lblScore1.Location = New System.Drawing.Point(136, 56)
        Me.lblScore1.Name = "lblScore1"
        Me.lblScore1.Size = New System.Drawing.Size(144, 16)
        Me.lblScore1.TabIndex = 4
        Me.lblScore1.Text = "0"
        '
        'lblP2
        '
        Me.lblP2.Location = New System.Drawing.Point(144, 88)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(136, 16)
        Me.lblP2.TabIndex = 5
        '
        'lblScore2
        '
        Me.lblScore2.Location = New System.Drawing.Point(136, 112)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.Size = New System.Drawing.Size(144, 16)
        Me.lblScore2.TabIndex = 6
        Me.lblScore2.Text = "0"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.MenuItem1, Me.MenuItem5})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSave, Me.mnuLoad, Me.mnuExit})
        Me.mnuFile.Text = "File"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 0
        Me.mnuSave.Text = "Save"
        '
        'mnuLoad
        '
        Me.mnuLoad.Index = 1
        Me.mnuLoad.Text = "Load"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 2
        Me.mnuExit.Text = "Exit"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 2
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInstructions, Me.mnuAbout})
        Me.MenuItem5.Text = "Help"
        '
        'mnuInstructions
        '
        Me.mnuInstructions.Index = 0
        Me.mnuInstructions.Text = "Instructions"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 1
        Me.mnuAbout.Text = "About"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Text = "Options"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuColor1, Me.mnuColor2})
        Me.MenuItem2.Text = "Change Color"
        '
        'mnuColor1
        '
        Me.mnuColor1.Index = 0
        Me.mnuColor1.Text = "Player 1"
        '
        'mnuColor2
        '
        Me.mnuColor2.Index = 1
        Me.mnuColor2.Text = "Player2"
        '
        'TankFight
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(288, 198)
        Me.Controls.Add(Me.lblScore2)
        Me.Controls.Add(Me.lblP2)
        Me.Controls.Add(Me.lblScore1)
        Me.Controls.Add(Me.lblP1)
        Me.Controls.Add(Me.btnFight)
        Me.Menu = Me.MainMenu1
        Me.Name = "TankFight"
        Me.Text = "Tank Fight"
        Me.ResumeLayout(False)

    End Sub

End Class
