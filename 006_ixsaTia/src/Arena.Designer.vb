Partial Class Arena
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
    Friend WithEvents picYourRobot As System.Windows.Forms.PictureBox
    Friend WithEvents lblVSPrompt As System.Windows.Forms.Label
    Friend WithEvents picEnemyRobot As System.Windows.Forms.PictureBox
    Friend WithEvents lblYourName As System.Windows.Forms.Label
    Friend WithEvents lblEnemyName As System.Windows.Forms.Label
    Friend WithEvents btnFight As System.Windows.Forms.Button
    Friend WithEvents lblPromptYourWins As System.Windows.Forms.Label
    Friend WithEvents lblYourwins As System.Windows.Forms.Label
    Friend WithEvents lblPromptEnemyWins As System.Windows.Forms.Label
    Friend WithEvents lblEnemyWins As System.Windows.Forms.Label
    Friend WithEvents btnUpgrades As System.Windows.Forms.Button
    Friend WithEvents lblWeaponHeld As System.Windows.Forms.Label
    Friend WithEvents lblMoneyPrompt As System.Windows.Forms.Label
    Friend WithEvents lblMoney As System.Windows.Forms.Label
    Friend WithEvents lblRankPrompt As System.Windows.Forms.Label
    Friend WithEvents lblRank As System.Windows.Forms.Label
    Friend WithEvents timTimer As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Arena))
        Me.picYourRobot = New System.Windows.Forms.PictureBox
        Me.lblVSPrompt = New System.Windows.Forms.Label
        Me.picEnemyRobot = New System.Windows.Forms.PictureBox
        Me.lblYourName = New System.Windows.Forms.Label
        Me.lblEnemyName = New System.Windows.Forms.Label
        Me.btnFight = New System.Windows.Forms.Button
        Me.btnUpgrades = New System.Windows.Forms.Button
        Me.lblPromptYourWins = New System.Windows.Forms.Label
        Me.lblYourwins = New System.Windows.Forms.Label
        Me.lblPromptEnemyWins = New System.Windows.Forms.Label
        Me.lblEnemyWins = New System.Windows.Forms.Label
        Me.lblWeaponHeld = New System.Windows.Forms.Label
        Me.lblMoneyPrompt = New System.Windows.Forms.Label
        Me.lblMoney = New System.Windows.Forms.Label
        Me.lblRankPrompt = New System.Windows.Forms.Label
        Me.lblRank = New System.Windows.Forms.Label
        Me.timTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'picYourRobot
        '
        Me.picYourRobot.Image = CType(resources.GetObject("picYourRobot.Image"), System.Drawing.Image)
        Me.picYourRobot.Location = New System.Drawing.Point(0, 8)
        Me.picYourRobot.Name = "picYourRobot"
        Me.picYourRobot.Size = New System.Drawing.Size(144, 96)
        Me.picYourRobot.TabIndex = 0
        Me.picYourRobot.TabStop = False
        '
        'lblVSPrompt
        '
        Me.lblVSPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVSPrompt.Location = New System.Drawing.Point(144, 40)
        Me.lblVSPrompt.Name = "lblVSPrompt"
        Me.lblVSPrompt.Size = New System.Drawing.Size(120, 80)
        Me.lblVSPrompt.TabIndex = 6
        Me.lblVSPrompt.Text = "VS."
        '
        'picEnemyRobot
        '
        Me.picEnemyRobot.Location = New System.Drawing.Point(272, 16)
        Me.picEnemyRobot.Name = "picEnemyRobot"
        Me.picEnemyRobot.Size = New System.Drawing.Size(144, 112)
        Me.picEnemyRobot.TabIndex = 2
        Me.picEnemyRobot.TabStop = False
        '
        'lblYourName
        '
        Me.lblYourName.Location = New System.Drawing.Point(16, 112)
        Me.lblYourName.Name = "lblYourName"
        Me.lblYourName.Size = New System.Drawing.Size(104, 16)
        Me.lblYourName.TabIndex = 3
        Me.lblYourName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnemyName
        '
        Me.lblEnemyName.Location = New System.Drawing.Point(296, 144)
        Me.lblEnemyName.Name = "lblEnemyName"
        Me.lblEnemyName.Size = New System.Drawing.Size(100, 32)
        Me.lblEnemyName.TabIndex = 4
        Me.lblEnemyName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnFight
        '
        Me.btnFight.Location = New System.Drawing.Point(160, 136)
        Me.btnFight.Name = "btnFight"
        Me.btnFight.TabIndex = 0
        Me.btnFight.Text = "Fight!"
        '
        'btnUpgrades
        '
        Me.btnUpgrades.Location = New System.Drawing.Point(144, 160)
        Me.btnUpgrades.Name = "btnUpgrades"
        Me.btnUpgrades.Size = New System.Drawing.Size(104, 23)
        Me.btnUpgrades.TabIndex = 1
        Me.btnUpgrades.Text = "Buy Upgrades"
        '
        'lblPromptYourWins
        '
        Me.lblPromptYourWins.Location = New System.Drawing.Point(16, 144)
        Me.lblPromptYourWins.Name = "lblPromptYourWins"
        Me.lblPromptYourWins.Size = New System.Drawing.Size(64, 16)
        Me.lblPromptYourWins.TabIndex = 10
        Me.lblPromptYourWins.Text = "Your Wins:"
        '
        'lblYourwins
        '
        Me.lblYourwins.Location = New System.Drawing.Point(88, 144)
        Me.lblYourwins.Name = "lblYourwins"
        Me.lblYourwins.Size = New System.Drawing.Size(24, 16)
        Me.lblYourwins.TabIndex = 7
        Me.lblYourwins.Text = "0"
        '
        'lblPromptEnemyWins
        '
        Me.lblPromptEnemyWins.Location = New System.Drawing.Point(288, 192)
        Me.lblPromptEnemyWins.Name = "lblPromptEnemyWins"
        Me.lblPromptEnemyWins.Size = New System.Drawing.Size(72, 16)
        Me.lblPromptEnemyWins.TabIndex = 8
        Me.lblPromptEnemyWins.Text = "Enemy Wins:"
        '
        'lblEnemyWins
        '
        Me.lblEnemyWins.Location = New System.Drawing.Point(368, 192)
        Me.lblEnemyWins.Name = "lblEnemyWins"
        Me.lblEnemyWins.Size = New System.Drawing.Size(24, 16)
        Me.lblEnemyWins.TabIndex = 9
        Me.lblEnemyWins.Text = "0"
        '
        'lblWeaponHeld
        '
        Me.lblWeaponHeld.Location = New System.Drawing.Point(128, 192)
        Me.lblWeaponHeld.Name = "lblWeaponHeld"
        Me.lblWeaponHeld.Size = New System.Drawing.Size(136, 32)
        Me.lblWeaponHeld.TabIndex = 11
        Me.lblWeaponHeld.Text = "Your current weapon is: nothing"
        '
        'lblMoneyPrompt
        '
        Me.lblMoneyPrompt.Location = New System.Drawing.Point(8, 176)
        Me.lblMoneyPrompt.Name = "lblMoneyPrompt"
        Me.lblMoneyPrompt.Size = New System.Drawing.Size(48, 16)
        Me.lblMoneyPrompt.TabIndex = 12
        Me.lblMoneyPrompt.Text = "Money:"
        '
        'lblMoney
        '
        Me.lblMoney.Location = New System.Drawing.Point(8, 200)
        Me.lblMoney.Name = "lblMoney"
        Me.lblMoney.Size = New System.Drawing.Size(112, 16)
        Me.lblMoney.TabIndex = 13
        Me.lblMoney.Text = "100"
        '
        'lblRankPrompt
        '
        Me.lblRankPrompt.Location = New System.Drawing.Point(136, 240)
        Me.lblRankPrompt.Name = "lblRankPrompt"
        Me.lblRankPrompt.Size = New System.Drawing.Size(40, 16)
        Me.lblRankPrompt.TabIndex = 14
        Me.lblRankPrompt.Text = "Rank:"
        '
        'lblRank
        '
        Me.lblRank.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRank.Location = New System.Drawing.Point(192, 232)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(32, 26)
        Me.lblRank.TabIndex = 15
        Me.lblRank.Text = "E"
        '
        'timTimer
        '
        Me.timTimer.Enabled = True
        Me.timTimer.Interval = 1
        '
        'Arena
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(424, 261)
        Me.Controls.Add(Me.lblRank)
        Me.Controls.Add(Me.lblRankPrompt)
        Me.Controls.Add(Me.lblMoney)
        Me.Controls.Add(Me.lblMoneyPrompt)
        Me.Controls.Add(Me.lblWeaponHeld)
        Me.Controls.Add(Me.lblEnemyWins)
        Me.Controls.Add(Me.lblPromptEnemyWins)
        Me.Controls.Add(Me.lblYourwins)
        Me.Controls.Add(Me.lblPromptYourWins)
        Me.Controls.Add(Me.btnUpgrades)
        Me.Controls.Add(Me.btnFight)
        Me.Controls.Add(Me.lblEnemyName)
        Me.Controls.Add(Me.lblYourName)
        Me.Controls.Add(Me.picEnemyRobot)
        Me.Controls.Add(Me.lblVSPrompt)
        Me.Controls.Add(Me.picYourRobot)
        Me.Name = "Arena"
        Me.Text = "Arena"
        Me.ResumeLayout(False)

    End Sub

End Class
