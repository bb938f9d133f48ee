<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Upgrades
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents lblPromptUpgrades As System.Windows.Forms.Label
    Friend WithEvents lblYourMoney As System.Windows.Forms.Label
    Friend WithEvents lblUpgrade1 As System.Windows.Forms.Label
    Friend WithEvents btnBuyCorkGun As System.Windows.Forms.Button
    Friend WithEvents btnBuyUzi As System.Windows.Forms.Button
    Friend WithEvents btnBuyDeathRay As System.Windows.Forms.Button
    Friend WithEvents lblUpgrade2Uzi As System.Windows.Forms.Label
    Friend WithEvents lblUpgrade3DeathRay As System.Windows.Forms.Label
    Friend WithEvents lblUpgrade4EggCozy As System.Windows.Forms.Label
    Friend WithEvents btnBuyEggCozy As System.Windows.Forms.Button
    Friend WithEvents lblUpgrade5Nuke As System.Windows.Forms.Label
    Friend WithEvents btnBuyNuke As System.Windows.Forms.Button
    Friend WithEvents lblUpgrade6Hadoken As System.Windows.Forms.Label
    Friend WithEvents btnBuyHadoken As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnFinish = New System.Windows.Forms.Button
        Me.lblPromptUpgrades = New System.Windows.Forms.Label
        Me.lblYourMoney = New System.Windows.Forms.Label
        Me.lblUpgrade1 = New System.Windows.Forms.Label
        Me.btnBuyCorkGun = New System.Windows.Forms.Button
        Me.lblUpgrade2Uzi = New System.Windows.Forms.Label
        Me.btnBuyUzi = New System.Windows.Forms.Button
        Me.lblUpgrade3DeathRay = New System.Windows.Forms.Label
        Me.btnBuyDeathRay = New System.Windows.Forms.Button
        Me.lblUpgrade4EggCozy = New System.Windows.Forms.Label
        Me.btnBuyEggCozy = New System.Windows.Forms.Button
        Me.lblUpgrade5Nuke = New System.Windows.Forms.Label
        Me.btnBuyNuke = New System.Windows.Forms.Button
        Me.lblUpgrade6Hadoken = New System.Windows.Forms.Label
        Me.btnBuyHadoken = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnFinish
        '
        Me.btnFinish.Location = New System.Drawing.Point(80, 320)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.TabIndex = 0
        Me.btnFinish.Text = "Finished"
        '
        'lblPromptUpgrades
        '
        Me.lblPromptUpgrades.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPromptUpgrades.Location = New System.Drawing.Point(16, 8)
        Me.lblPromptUpgrades.Name = "lblPromptUpgrades"
        Me.lblPromptUpgrades.Size = New System.Drawing.Size(208, 56)
        Me.lblPromptUpgrades.TabIndex = 8
        Me.lblPromptUpgrades.Text = "Buy your upgrades here!"
        Me.lblPromptUpgrades.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYourMoney
        '
        Me.lblYourMoney.Location = New System.Drawing.Point(40, 80)
        Me.lblYourMoney.Name = "lblYourMoney"
        Me.lblYourMoney.Size = New System.Drawing.Size(152, 16)
        Me.lblYourMoney.TabIndex = 7
        '
        'lblUpgrade1
        '
        Me.lblUpgrade1.Location = New System.Drawing.Point(16, 128)
        Me.lblUpgrade1.Name = "lblUpgrade1"
        Me.lblUpgrade1.Size = New System.Drawing.Size(88, 16)
        Me.lblUpgrade1.TabIndex = 9
        Me.lblUpgrade1.Text = "Cork Gun: 500"
        '
        'btnBuyCorkGun
        '
        Me.btnBuyCorkGun.Location = New System.Drawing.Point(160, 120)
        Me.btnBuyCorkGun.Name = "btnBuyCorkGun"
        Me.btnBuyCorkGun.TabIndex = 1
        Me.btnBuyCorkGun.Tag = "1"
        Me.btnBuyCorkGun.Text = "Buy"
        '
        'lblUpgrade2Uzi
        '
        Me.lblUpgrade2Uzi.Location = New System.Drawing.Point(16, 160)
        Me.lblUpgrade2Uzi.Name = "lblUpgrade2Uzi"
        Me.lblUpgrade2Uzi.Size = New System.Drawing.Size(88, 16)
        Me.lblUpgrade2Uzi.TabIndex = 10
        Me.lblUpgrade2Uzi.Text = "Uzi: 1000"
        '
        'btnBuyUzi
        '
        Me.btnBuyUzi.Location = New System.Drawing.Point(160, 152)
        Me.btnBuyUzi.Name = "btnBuyUzi"
        Me.btnBuyUzi.TabIndex = 2
        Me.btnBuyUzi.Tag = "2"
        Me.btnBuyUzi.Text = "Buy"
        '
        'lblUpgrade3DeathRay
        '
        Me.lblUpgrade3DeathRay.Location = New System.Drawing.Point(16, 192)
        Me.lblUpgrade3DeathRay.Name = "lblUpgrade3DeathRay"
        Me.lblUpgrade3DeathRay.Size = New System.Drawing.Size(96, 16)
        Me.lblUpgrade3DeathRay.TabIndex = 11
        Me.lblUpgrade3DeathRay.Text = "Death Ray: 2000"
        '
        'btnBuyDeathRay
        '
        Me.btnBuyDeathRay.Location = New System.Drawing.Point(160, 184)
        Me.btnBuyDeathRay.Name = "btnBuyDeathRay"
        Me.btnBuyDeathRay.TabIndex = 3
        Me.btnBuyDeathRay.Tag = "3"
        Me.btnBuyDeathRay.Text = "Buy"
        '
        'lblUpgrade4EggCozy
        '
        Me.lblUpgrade4EggCozy.Location = New System.Drawing.Point(16, 224)
        Me.lblUpgrade4EggCozy.Name = "lblUpgrade4EggCozy"
        Me.lblUpgrade4EggCozy.Size = New System.Drawing.Size(128, 16)
        Me.lblUpgrade4EggCozy.TabIndex = 12
        Me.lblUpgrade4EggCozy.Text = "Blessed Egg Cozy: 5000"
        '
        'btnBuyEggCozy
        '
        Me.btnBuyEggCozy.Location = New System.Drawing.Point(160, 216)
        Me.btnBuyEggCozy.Name = "btnBuyEggCozy"
        Me.btnBuyEggCozy.TabIndex = 4
        Me.btnBuyEggCozy.Tag = "4"
        Me.btnBuyEggCozy.Text = "Buy"
        '
        'lblUpgrade5Nuke
        '
        Me.lblUpgrade5Nuke.Location = New System.Drawing.Point(16, 256)
        Me.lblUpgrade5Nuke.Name = "lblUpgrade5Nuke"
        Me.lblUpgrade5Nuke.Size = New System.Drawing.Size(72, 16)
        Me.lblUpgrade5Nuke.TabIndex = 13
        Me.lblUpgrade5Nuke.Text = "Nuke: 7500"
        '
        'btnBuyNuke
        '
        Me.btnBuyNuke.Location = New System.Drawing.Point(160, 248)
        Me.btnBuyNuke.Name = "btnBuyNuke"
        Me.btnBuyNuke.TabIndex = 5
        Me.btnBuyNuke.Tag = "5"
        Me.btnBuyNuke.Text = "Buy"
        '
        'lblUpgrade6Hadoken
        '
        Me.lblUpgrade6Hadoken.Location = New System.Drawing.Point(16, 288)
        Me.lblUpgrade6Hadoken.Name = "lblUpgrade6Hadoken"
        Me.lblUpgrade6Hadoken.Size = New System.Drawing.Size(100, 16)
        Me.lblUpgrade6Hadoken.TabIndex = 14
        Me.lblUpgrade6Hadoken.Text = "Hadoken: 10000"
        '
        'btnBuyHadoken
        '
        Me.btnBuyHadoken.Location = New System.Drawing.Point(160, 280)
        Me.btnBuyHadoken.Name = "btnBuyHadoken"
        Me.btnBuyHadoken.Size = New System.Drawing.Size(75, 24)
        Me.btnBuyHadoken.TabIndex = 6
        Me.btnBuyHadoken.Tag = "6"
        Me.btnBuyHadoken.Text = "Buy"
        '
        'Upgrades
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(248, 349)
        Me.Controls.Add(Me.btnBuyHadoken)
        Me.Controls.Add(Me.lblUpgrade6Hadoken)
        Me.Controls.Add(Me.btnBuyNuke)
        Me.Controls.Add(Me.lblUpgrade5Nuke)
        Me.Controls.Add(Me.btnBuyEggCozy)
        Me.Controls.Add(Me.lblUpgrade4EggCozy)
        Me.Controls.Add(Me.btnBuyDeathRay)
        Me.Controls.Add(Me.lblUpgrade3DeathRay)
        Me.Controls.Add(Me.btnBuyUzi)
        Me.Controls.Add(Me.lblUpgrade2Uzi)
        Me.Controls.Add(Me.btnBuyCorkGun)
        Me.Controls.Add(Me.lblUpgrade1)
        Me.Controls.Add(Me.lblYourMoney)
        Me.Controls.Add(Me.lblPromptUpgrades)
        Me.Controls.Add(Me.btnFinish)
        Me.Name = "Upgrades"
        Me.Text = "Upgrades"
        Me.ResumeLayout(False)

    End Sub

End Class
