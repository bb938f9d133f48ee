Partial Class frmBingo_Game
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

    Friend WithEvents btnB As System.Windows.Forms.Button
    Friend WithEvents btnI As System.Windows.Forms.Button
    Friend WithEvents btnN As System.Windows.Forms.Button
    Friend WithEvents btnG As System.Windows.Forms.Button
    Friend WithEvents btnO As System.Windows.Forms.Button
    Friend WithEvents btnO1 As System.Windows.Forms.Button
    Friend WithEvents btnG1 As System.Windows.Forms.Button
    Friend WithEvents btnN1 As System.Windows.Forms.Button
    Friend WithEvents btnI1 As System.Windows.Forms.Button
    Friend WithEvents btnB1 As System.Windows.Forms.Button
    Friend WithEvents btnO2 As System.Windows.Forms.Button
    Friend WithEvents btnG2 As System.Windows.Forms.Button
    Friend WithEvents btnN2 As System.Windows.Forms.Button
    Friend WithEvents btnI2 As System.Windows.Forms.Button
    Friend WithEvents btnB2 As System.Windows.Forms.Button
    Friend WithEvents btnO3 As System.Windows.Forms.Button
    Friend WithEvents btnG3 As System.Windows.Forms.Button
    Friend WithEvents btnN4 As System.Windows.Forms.Button
    Friend WithEvents btnI3 As System.Windows.Forms.Button
    Friend WithEvents btnB3 As System.Windows.Forms.Button
    Friend WithEvents btnO4 As System.Windows.Forms.Button
    Friend WithEvents btnG4 As System.Windows.Forms.Button
    Friend WithEvents btnI4 As System.Windows.Forms.Button
    Friend WithEvents btnB4 As System.Windows.Forms.Button
    Friend WithEvents btnO5 As System.Windows.Forms.Button
    Friend WithEvents btnG5 As System.Windows.Forms.Button
    Friend WithEvents btnN5 As System.Windows.Forms.Button
    Friend WithEvents btnI5 As System.Windows.Forms.Button
    Friend WithEvents btnB5 As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuProgram As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents lblRandom_Letter As System.Windows.Forms.Label
    Friend WithEvents grpRandom_Set As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuNew_Card As System.Windows.Forms.MenuItem
    Friend WithEvents btnDraw As System.Windows.Forms.Button
    Friend WithEvents btnBINGO As System.Windows.Forms.Button
    Friend WithEvents lblNewGame As System.Windows.Forms.Label
    Friend WithEvents lblCalled As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBingo_Game))
        Me.btnB = New System.Windows.Forms.Button
        Me.btnI = New System.Windows.Forms.Button
        Me.btnN = New System.Windows.Forms.Button
        Me.btnG = New System.Windows.Forms.Button
        Me.btnO = New System.Windows.Forms.Button
        Me.btnO1 = New System.Windows.Forms.Button
        Me.btnG1 = New System.Windows.Forms.Button
        Me.btnN1 = New System.Windows.Forms.Button
        Me.btnI1 = New System.Windows.Forms.Button
        Me.btnB1 = New System.Windows.Forms.Button
        Me.btnO2 = New System.Windows.Forms.Button
        Me.btnG2 = New System.Windows.Forms.Button
        Me.btnN2 = New System.Windows.Forms.Button
        Me.btnI2 = New System.Windows.Forms.Button
        Me.btnB2 = New System.Windows.Forms.Button
        Me.btnO3 = New System.Windows.Forms.Button
        Me.btnG3 = New System.Windows.Forms.Button
        Me.btnN4 = New System.Windows.Forms.Button
        Me.btnI3 = New System.Windows.Forms.Button
        Me.btnB3 = New System.Windows.Forms.Button
        Me.btnO4 = New System.Windows.Forms.Button
        Me.btnG4 = New System.Windows.Forms.Button
        Me.btnI4 = New System.Windows.Forms.Button
        Me.btnB4 = New System.Windows.Forms.Button
        Me.btnO5 = New System.Windows.Forms.Button
        Me.btnG5 = New System.Windows.Forms.Button
        Me.btnN5 = New System.Windows.Forms.Button
        Me.btnI5 = New System.Windows.Forms.Button
        Me.btnB5 = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuProgram = New System.Windows.Forms.MenuItem
        Me.mnuNew_Card = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblRandom_Letter = New System.Windows.Forms.Label
        Me.grpRandom_Set = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnBINGO = New System.Windows.Forms.Button
        Me.btnDraw = New System.Windows.Forms.Button
        Me.lblNewGame = New System.Windows.Forms.Label
        Me.lblCalled = New System.Windows.Forms.Label
        Me.grpRandom_Set.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnB
        '
        Me.btnB.BackColor = System.Drawing.Color.Navy
        Me.btnB.Enabled = False
        Me.btnB.Font = New System.Drawing.Font("Microsoft Sans Serif", 24, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnB.Location = New System.Drawing.Point(32, 24)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(64, 56)
        Me.btnB.TabIndex = 0
        Me.btnB.Text = "B"
        '
        'btnI
        '
        Me.btnI.BackColor = System.Drawing.Color.Navy
        Me.btnI.Enabled = False
        Me.btnI.Font = New System.Drawing.Font("Microsoft Sans Serif", 24, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnI.Location = New System.Drawing.Point(88, 24)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(64, 56)
        Me.btnI.TabIndex = 1
        Me.btnI.Text = "I"
        '
        'btnN
        '
        Me.btnN.BackColor = System.Drawing.Color.Navy
        Me.btnN.Enabled = False
        Me.btnN.Font = New System.Drawing.Font("Microsoft Sans Serif", 24, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN.Location = New System.Drawing.Point(152, 24)
        Me.btnN.Name = "btnN"
        Me.btnN.Size = New System.Drawing.Size(64, 56)
        Me.btnN.TabIndex = 2
        Me.btnN.Text = "N"
        '
        'btnG
        '
        Me.btnG.BackColor = System.Drawing.Color.Navy
        Me.btnG.Enabled = False
        Me.btnG.Font = New System.Drawing.Font("Microsoft Sans Serif", 24, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnG.Location = New System.Drawing.Point(216, 24)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(64, 56)
        Me.btnG.TabIndex = 3
        Me.btnG.Text = "G"
        '
        'btnO
        '
        Me.btnO.BackColor = System.Drawing.Color.Navy
        Me.btnO.Enabled = False
        Me.btnO.Font = New System.Drawing.Font("Microsoft Sans Serif", 24, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnO.Location = New System.Drawing.Point(280, 24)
        Me.btnO.Name = "btnO"
        Me.btnO.Size = New System.Drawing.Size(64, 56)
        Me.btnO.TabIndex = 4
        Me.btnO.Text = "O"
        '
        'btnO1
        '
        Me.btnO1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO1.Location = New System.Drawing.Point(280, 80)
        Me.btnO1.Name = "btnO1"
        Me.btnO1.Size = New System.Drawing.Size(64, 56)
        Me.btnO1.TabIndex = 9
        Me.btnO1.Tag = "19"
        '
        'btnG1
        '
        Me.btnG1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG1.Location = New System.Drawing.Point(216, 80)
        Me.btnG1.Name = "btnG1"
        Me.btnG1.Size = New System.Drawing.Size(64, 56)
        Me.btnG1.TabIndex = 8
        Me.btnG1.Tag = "14"
        '
        'btnN1
        '
        Me.btnN1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN1.Location = New System.Drawing.Point(152, 80)
        Me.btnN1.Name = "btnN1"
        Me.btnN1.Size = New System.Drawing.Size(64, 56)
        Me.btnN1.TabIndex = 7
        Me.btnN1.Tag = "10"
        '
        'btnI1
        '
        Me.btnI1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI1.Location = New System.Drawing.Point(88, 80)
        Me.btnI1.Name = "btnI1"
        Me.btnI1.Size = New System.Drawing.Size(64, 56)
        Me.btnI1.TabIndex = 6
        Me.btnI1.Tag = "5"
        '
        'btnB1
        '
        Me.btnB1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB1.Location = New System.Drawing.Point(32, 80)
        Me.btnB1.Name = "btnB1"
        Me.btnB1.Size = New System.Drawing.Size(56, 56)
        Me.btnB1.TabIndex = 5
        Me.btnB1.Tag = "0"
        '
        'btnO2
        '
        Me.btnO2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO2.Location = New System.Drawing.Point(280, 136)
        Me.btnO2.Name = "btnO2"
        Me.btnO2.Size = New System.Drawing.Size(64, 56)
        Me.btnO2.TabIndex = 14
        Me.btnO2.Tag = "20"
        '
        'btnG2
        '
        Me.btnG2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG2.Location = New System.Drawing.Point(216, 136)
        Me.btnG2.Name = "btnG2"
        Me.btnG2.Size = New System.Drawing.Size(64, 56)
        Me.btnG2.TabIndex = 13
        Me.btnG2.Tag = "15"
        '
        'btnN2
        '
        Me.btnN2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN2.Location = New System.Drawing.Point(152, 136)
        Me.btnN2.Name = "btnN2"
        Me.btnN2.Size = New System.Drawing.Size(64, 56)
        Me.btnN2.TabIndex = 12
        Me.btnN2.Tag = "11"
        '
        'btnI2
        '
        Me.btnI2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI2.Location = New System.Drawing.Point(88, 136)
        Me.btnI2.Name = "btnI2"
        Me.btnI2.Size = New System.Drawing.Size(64, 56)
        Me.btnI2.TabIndex = 11
        Me.btnI2.Tag = "6"
        '
        'btnB2
        '
        Me.btnB2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB2.Location = New System.Drawing.Point(32, 136)
        Me.btnB2.Name = "btnB2"
        Me.btnB2.Size = New System.Drawing.Size(56, 56)
        Me.btnB2.TabIndex = 10
        Me.btnB2.Tag = "1"
        '
        'btnO3
        '
        Me.btnO3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO3.Location = New System.Drawing.Point(280, 192)
        Me.btnO3.Name = "btnO3"
        Me.btnO3.Size = New System.Drawing.Size(64, 56)
        Me.btnO3.TabIndex = 19
        Me.btnO3.Tag = "21"
        '
        'btnG3
        '
        Me.btnG3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnG3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG3.Location = New System.Drawing.Point(216, 192)
        Me.btnG3.Name = "btnG3"
        Me.btnG3.Size = New System.Drawing.Size(64, 56)
        Me.btnG3.TabIndex = 18
        Me.btnG3.Tag = "16"
        '
        'btnN4
        '
        Me.btnN4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN4.Location = New System.Drawing.Point(152, 248)
        Me.btnN4.Name = "btnN4"
        Me.btnN4.Size = New System.Drawing.Size(64, 56)
        Me.btnN4.TabIndex = 17
        Me.btnN4.Tag = "12"
        '
        'btnI3
        '
        Me.btnI3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI3.Location = New System.Drawing.Point(88, 192)
        Me.btnI3.Name = "btnI3"
        Me.btnI3.Size = New System.Drawing.Size(64, 56)
        Me.btnI3.TabIndex = 16
        Me.btnI3.Tag = "7"
        '
        'btnB3
        '
        Me.btnB3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB3.Location = New System.Drawing.Point(32, 192)
        Me.btnB3.Name = "btnB3"
        Me.btnB3.Size = New System.Drawing.Size(56, 56)
        Me.btnB3.TabIndex = 15
        Me.btnB3.Tag = "2"
        '
        'btnO4
        '
        Me.btnO4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnO4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO4.Location = New System.Drawing.Point(280, 248)
        Me.btnO4.Name = "btnO4"
        Me.btnO4.Size = New System.Drawing.Size(64, 56)
        Me.btnO4.TabIndex = 24
        Me.btnO4.Tag = "22"
        '
        'btnG4
        '
        Me.btnG4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnG4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG4.Location = New System.Drawing.Point(216, 248)
        Me.btnG4.Name = "btnG4"
        Me.btnG4.Size = New System.Drawing.Size(64, 56)
        Me.btnG4.TabIndex = 23
        Me.btnG4.Tag = "17"
        '
        'btnI4
        '
        Me.btnI4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI4.Location = New System.Drawing.Point(88, 248)
        Me.btnI4.Name = "btnI4"
        Me.btnI4.Size = New System.Drawing.Size(64, 56)
        Me.btnI4.TabIndex = 21
        Me.btnI4.Tag = "8"
        '
        'btnB4
        '
        Me.btnB4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB4.Location = New System.Drawing.Point(32, 248)
        Me.btnB4.Name = "btnB4"
        Me.btnB4.Size = New System.Drawing.Size(56, 56)
        Me.btnB4.TabIndex = 20
        Me.btnB4.Tag = "3"
        '
        'btnO5
        '
        Me.btnO5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnO5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO5.Location = New System.Drawing.Point(280, 304)
        Me.btnO5.Name = "btnO5"
        Me.btnO5.Size = New System.Drawing.Size(64, 56)
        Me.btnO5.TabIndex = 29
        Me.btnO5.Tag = "23"
        '
        'btnG5
        '
        Me.btnG5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnG5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG5.Location = New System.Drawing.Point(216, 304)
        Me.btnG5.Name = "btnG5"
        Me.btnG5.Size = New System.Drawing.Size(64, 56)
        Me.btnG5.TabIndex = 28
        Me.btnG5.Tag = "18"
        '
        'btnN5
        '
        Me.btnN5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN5.Location = New System.Drawing.Point(152, 304)
        Me.btnN5.Name = "btnN5"
        Me.btnN5.Size = New System.Drawing.Size(64, 56)
        Me.btnN5.TabIndex = 27
        Me.btnN5.Tag = "13"
        '
        'btnI5
        '
        Me.btnI5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI5.Location = New System.Drawing.Point(88, 304)
        Me.btnI5.Name = "btnI5"
        Me.btnI5.Size = New System.Drawing.Size(64, 56)
        Me.btnI5.TabIndex = 26
        Me.btnI5.Tag = "9"
        '
        'btnB5
        '
        Me.btnB5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB5.Location = New System.Drawing.Point(32, 304)
        Me.btnB5.Name = "btnB5"
        Me.btnB5.Size = New System.Drawing.Size(56, 56)
        Me.btnB5.TabIndex = 25
        Me.btnB5.Tag = "4"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProgram, Me.mnuHelp})
        '
        'mnuProgram
        '
        Me.mnuProgram.Index = 0
        Me.mnuProgram.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew_Card, Me.mnuExit})
        Me.mnuProgram.Text = "Program"
        '
        'mnuNew_Card
        '
        Me.mnuNew_Card.Index = 0
        Me.mnuNew_Card.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.mnuNew_Card.Text = "New Card"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 1
        Me.mnuExit.Text = "Exit"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 1
        Me.mnuHelp.Text = "Help"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 56)
        Me.Button1.TabIndex = 46
        '
        'lblRandom_Letter
        '
        Me.lblRandom_Letter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRandom_Letter.Location = New System.Drawing.Point(16, 24)
        Me.lblRandom_Letter.Name = "lblRandom_Letter"
        Me.lblRandom_Letter.Size = New System.Drawing.Size(112, 56)
        Me.lblRandom_Letter.TabIndex = 47
        Me.lblRandom_Letter.Text = "Click the button below to draw a new tile."
        Me.lblRandom_Letter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpRandom_Set
        '
        Me.grpRandom_Set.Controls.Add(Me.lblRandom_Letter)
        Me.grpRandom_Set.Location = New System.Drawing.Point(128, 392)
        Me.grpRandom_Set.Name = "grpRandom_Set"
        Me.grpRandom_Set.Size = New System.Drawing.Size(136, 88)
        Me.grpRandom_Set.TabIndex = 49
        Me.grpRandom_Set.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(40, 96)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 50
        Me.PictureBox2.TabStop = False
        '
        'btnBINGO
        '
        Me.btnBINGO.BackgroundImage = CType(resources.GetObject("btnBINGO.BackgroundImage"), System.Drawing.Image)
        Me.btnBINGO.Enabled = False
        Me.btnBINGO.Font = New System.Drawing.Font("Broadway", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBINGO.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnBINGO.Location = New System.Drawing.Point(88, 552)
        Me.btnBINGO.Name = "btnBINGO"
        Me.btnBINGO.Size = New System.Drawing.Size(208, 56)
        Me.btnBINGO.TabIndex = 74
        Me.btnBINGO.Text = "BINGO"
        '
        'btnDraw
        '
        Me.btnDraw.BackgroundImage = CType(resources.GetObject("btnDraw.BackgroundImage"), System.Drawing.Image)
        Me.btnDraw.Enabled = False
        Me.btnDraw.Font = New System.Drawing.Font("Broadway", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDraw.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnDraw.Location = New System.Drawing.Point(152, 488)
        Me.btnDraw.Name = "btnDraw"
        Me.btnDraw.Size = New System.Drawing.Size(88, 32)
        Me.btnDraw.TabIndex = 75
        Me.btnDraw.Text = "Draw"
        '
        'lblNewGame
        '
        Me.lblNewGame.Location = New System.Drawing.Point(8, 632)
        Me.lblNewGame.Name = "lblNewGame"
        Me.lblNewGame.Size = New System.Drawing.Size(472, 24)
        Me.lblNewGame.TabIndex = 151
        Me.lblNewGame.Text = "Click on the program menu to start a new game."
        '
        'lblCalled
        '
        Me.lblCalled.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalled.Location = New System.Drawing.Point(392, 16)
        Me.lblCalled.Name = "lblCalled"
        Me.lblCalled.Size = New System.Drawing.Size(48, 640)
        Me.lblCalled.TabIndex = 152
        '
        'frmBingo_Game
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(10, 24)
        Me.ClientSize = New System.Drawing.Size(480, 665)
        Me.Controls.Add(Me.lblCalled)
        Me.Controls.Add(Me.lblNewGame)
        Me.Controls.Add(Me.btnDraw)
        Me.Controls.Add(Me.btnBINGO)
        Me.Controls.Add(Me.grpRandom_Set)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnO5)
        Me.Controls.Add(Me.btnG5)
        Me.Controls.Add(Me.btnN5)
        Me.Controls.Add(Me.btnI5)
        Me.Controls.Add(Me.btnB5)
        Me.Controls.Add(Me.btnO4)
        Me.Controls.Add(Me.btnG4)
        Me.Controls.Add(Me.btnI4)
        Me.Controls.Add(Me.btnB4)
        Me.Controls.Add(Me.btnO3)
        Me.Controls.Add(Me.btnG3)
        Me.Controls.Add(Me.btnN4)
        Me.Controls.Add(Me.btnI3)
        Me.Controls.Add(Me.btnB3)
        Me.Controls.Add(Me.btnO2)
        Me.Controls.Add(Me.btnG2)
        Me.Controls.Add(Me.btnN2)
        Me.Controls.Add(Me.btnI2)
        Me.Controls.Add(Me.btnB2)
        Me.Controls.Add(Me.btnO1)
        Me.Controls.Add(Me.btnG1)
        Me.Controls.Add(Me.btnN1)
        Me.Controls.Add(Me.btnI1)
        Me.Controls.Add(Me.btnB1)
        Me.Controls.Add(Me.btnO)
        Me.Controls.Add(Me.btnG)
        Me.Controls.Add(Me.btnN)
        Me.Controls.Add(Me.btnI)
        Me.Controls.Add(Me.btnB)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu = Me.MainMenu1
        Me.Name = "frmBingo_Game"
        Me.Text = "  B-I-N-G-O"
        Me.grpRandom_Set.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
