<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartOverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtQB = New System.Windows.Forms.TextBox()
        Me.txtFB = New System.Windows.Forms.TextBox()
        Me.txtHB1 = New System.Windows.Forms.TextBox()
        Me.txtWR = New System.Windows.Forms.TextBox()
        Me.txtWR2 = New System.Windows.Forms.TextBox()
        Me.txtTE = New System.Windows.Forms.TextBox()
        Me.txtLT = New System.Windows.Forms.TextBox()
        Me.txtLG = New System.Windows.Forms.TextBox()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.txtRG = New System.Windows.Forms.TextBox()
        Me.txtRT = New System.Windows.Forms.TextBox()
        Me.lblQB = New System.Windows.Forms.Label()
        Me.lblFB = New System.Windows.Forms.Label()
        Me.lblHB1 = New System.Windows.Forms.Label()
        Me.lblHB2 = New System.Windows.Forms.Label()
        Me.lblWR2 = New System.Windows.Forms.Label()
        Me.lblTE = New System.Windows.Forms.Label()
        Me.lblLT = New System.Windows.Forms.Label()
        Me.lblLG = New System.Windows.Forms.Label()
        Me.lblC = New System.Windows.Forms.Label()
        Me.lblRG = New System.Windows.Forms.Label()
        Me.lblRT = New System.Windows.Forms.Label()
        Me.lblDE1 = New System.Windows.Forms.Label()
        Me.lblDT1 = New System.Windows.Forms.Label()
        Me.lblDT2 = New System.Windows.Forms.Label()
        Me.lblDE2 = New System.Windows.Forms.Label()
        Me.lblOLB1 = New System.Windows.Forms.Label()
        Me.lblMLB = New System.Windows.Forms.Label()
        Me.lblOLB2 = New System.Windows.Forms.Label()
        Me.lblCB1 = New System.Windows.Forms.Label()
        Me.lblS1 = New System.Windows.Forms.Label()
        Me.lblS2 = New System.Windows.Forms.Label()
        Me.lblCB2 = New System.Windows.Forms.Label()
        Me.txtDE1 = New System.Windows.Forms.TextBox()
        Me.txtDT1 = New System.Windows.Forms.TextBox()
        Me.txtDT2 = New System.Windows.Forms.TextBox()
        Me.txtDE2 = New System.Windows.Forms.TextBox()
        Me.txtOLB1 = New System.Windows.Forms.TextBox()
        Me.txtMLB = New System.Windows.Forms.TextBox()
        Me.txtOLB2 = New System.Windows.Forms.TextBox()
        Me.txtCB1 = New System.Windows.Forms.TextBox()
        Me.txtS1 = New System.Windows.Forms.TextBox()
        Me.txtS2 = New System.Windows.Forms.TextBox()
        Me.txtCB2 = New System.Windows.Forms.TextBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnGiveUp = New System.Windows.Forms.Button()
        Me.lblTotalScore = New System.Windows.Forms.Label()
        Me.lblTimer = New System.Windows.Forms.Label()
        Me.txtEnterName = New System.Windows.Forms.TextBox()
        Me.lblScore = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.MenuToolStripMenuItem1, Me.StartOverToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(585, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'MenuToolStripMenuItem1
        '
        Me.MenuToolStripMenuItem1.Name = "MenuToolStripMenuItem1"
        Me.MenuToolStripMenuItem1.Size = New System.Drawing.Size(50, 20)
        Me.MenuToolStripMenuItem1.Text = "Menu"
        '
        'StartOverToolStripMenuItem
        '
        Me.StartOverToolStripMenuItem.Name = "StartOverToolStripMenuItem"
        Me.StartOverToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.StartOverToolStripMenuItem.Text = "Start Over"
        '
        'txtQB
        '
        Me.txtQB.ForeColor = System.Drawing.Color.Black
        Me.txtQB.Location = New System.Drawing.Point(124, 111)
        Me.txtQB.Name = "txtQB"
        Me.txtQB.ReadOnly = True
        Me.txtQB.Size = New System.Drawing.Size(133, 20)
        Me.txtQB.TabIndex = 1
        Me.txtQB.TabStop = False
        '
        'txtFB
        '
        Me.txtFB.ForeColor = System.Drawing.Color.Black
        Me.txtFB.Location = New System.Drawing.Point(124, 137)
        Me.txtFB.Name = "txtFB"
        Me.txtFB.ReadOnly = True
        Me.txtFB.Size = New System.Drawing.Size(133, 20)
        Me.txtFB.TabIndex = 2
        Me.txtFB.TabStop = False
        '
        'txtHB1
        '
        Me.txtHB1.ForeColor = System.Drawing.Color.Black
        Me.txtHB1.Location = New System.Drawing.Point(124, 163)
        Me.txtHB1.Name = "txtHB1"
        Me.txtHB1.ReadOnly = True
        Me.txtHB1.Size = New System.Drawing.Size(133, 20)
        Me.txtHB1.TabIndex = 3
        Me.txtHB1.TabStop = False
        '
        'txtWR
        '
        Me.txtWR.ForeColor = System.Drawing.Color.Black
        Me.txtWR.Location = New System.Drawing.Point(124, 189)
        Me.txtWR.Name = "txtWR"
        Me.txtWR.ReadOnly = True
        Me.txtWR.Size = New System.Drawing.Size(133, 20)
        Me.txtWR.TabIndex = 4
        Me.txtWR.TabStop = False
        '
        'txtWR2
        '
        Me.txtWR2.ForeColor = System.Drawing.Color.Black
        Me.txtWR2.Location = New System.Drawing.Point(124, 212)
        Me.txtWR2.Name = "txtWR2"
        Me.txtWR2.ReadOnly = True
        Me.txtWR2.Size = New System.Drawing.Size(133, 20)
        Me.txtWR2.TabIndex = 5
        Me.txtWR2.TabStop = False
        '
        'txtTE
        '
        Me.txtTE.ForeColor = System.Drawing.Color.Black
        Me.txtTE.Location = New System.Drawing.Point(124, 237)
        Me.txtTE.Name = "txtTE"
        Me.txtTE.ReadOnly = True
        Me.txtTE.Size = New System.Drawing.Size(133, 20)
        Me.txtTE.TabIndex = 6
        Me.txtTE.TabStop = False
        '
        'txtLT
        '
        Me.txtLT.ForeColor = System.Drawing.Color.Black
        Me.txtLT.Location = New System.Drawing.Point(124, 263)
        Me.txtLT.Name = "txtLT"
        Me.txtLT.ReadOnly = True
        Me.txtLT.Size = New System.Drawing.Size(133, 20)
        Me.txtLT.TabIndex = 7
        Me.txtLT.TabStop = False
        '
        'txtLG
        '
        Me.txtLG.ForeColor = System.Drawing.Color.Black
        Me.txtLG.Location = New System.Drawing.Point(124, 289)
        Me.txtLG.Name = "txtLG"
        Me.txtLG.ReadOnly = True
        Me.txtLG.Size = New System.Drawing.Size(133, 20)
        Me.txtLG.TabIndex = 8
        Me.txtLG.TabStop = False
        '
        'txtC
        '
        Me.txtC.ForeColor = System.Drawing.Color.Black
        Me.txtC.Location = New System.Drawing.Point(124, 315)
        Me.txtC.Name = "txtC"
        Me.txtC.ReadOnly = True
        Me.txtC.Size = New System.Drawing.Size(133, 20)
        Me.txtC.TabIndex = 9
        Me.txtC.TabStop = False
        '
        'txtRG
        '
        Me.txtRG.ForeColor = System.Drawing.Color.Black
        Me.txtRG.Location = New System.Drawing.Point(124, 341)
        Me.txtRG.Name = "txtRG"
        Me.txtRG.ReadOnly = True
        Me.txtRG.Size = New System.Drawing.Size(133, 20)
        Me.txtRG.TabIndex = 10
        Me.txtRG.TabStop = False
        '
        'txtRT
        '
        Me.txtRT.ForeColor = System.Drawing.Color.Black
        Me.txtRT.Location = New System.Drawing.Point(124, 367)
        Me.txtRT.Name = "txtRT"
        Me.txtRT.ReadOnly = True
        Me.txtRT.Size = New System.Drawing.Size(133, 20)
        Me.txtRT.TabIndex = 11
        Me.txtRT.TabStop = False
        '
        'lblQB
        '
        Me.lblQB.AutoSize = True
        Me.lblQB.Location = New System.Drawing.Point(12, 114)
        Me.lblQB.Name = "lblQB"
        Me.lblQB.Size = New System.Drawing.Size(66, 13)
        Me.lblQB.TabIndex = 12
        Me.lblQB.Text = "Quarterback"
        '
        'lblFB
        '
        Me.lblFB.AutoSize = True
        Me.lblFB.Location = New System.Drawing.Point(12, 140)
        Me.lblFB.Name = "lblFB"
        Me.lblFB.Size = New System.Drawing.Size(47, 13)
        Me.lblFB.TabIndex = 13
        Me.lblFB.Text = "Fullback"
        '
        'lblHB1
        '
        Me.lblHB1.AutoSize = True
        Me.lblHB1.Location = New System.Drawing.Point(12, 166)
        Me.lblHB1.Name = "lblHB1"
        Me.lblHB1.Size = New System.Drawing.Size(50, 13)
        Me.lblHB1.TabIndex = 14
        Me.lblHB1.Text = "Halfback"
        '
        'lblHB2
        '
        Me.lblHB2.AutoSize = True
        Me.lblHB2.Location = New System.Drawing.Point(12, 192)
        Me.lblHB2.Name = "lblHB2"
        Me.lblHB2.Size = New System.Drawing.Size(78, 13)
        Me.lblHB2.TabIndex = 15
        Me.lblHB2.Text = "Wide Receiver"
        '
        'lblWR2
        '
        Me.lblWR2.AutoSize = True
        Me.lblWR2.Location = New System.Drawing.Point(12, 215)
        Me.lblWR2.Name = "lblWR2"
        Me.lblWR2.Size = New System.Drawing.Size(78, 13)
        Me.lblWR2.TabIndex = 16
        Me.lblWR2.Text = "Wide Receiver"
        '
        'lblTE
        '
        Me.lblTE.AutoSize = True
        Me.lblTE.Location = New System.Drawing.Point(12, 240)
        Me.lblTE.Name = "lblTE"
        Me.lblTE.Size = New System.Drawing.Size(53, 13)
        Me.lblTE.TabIndex = 17
        Me.lblTE.Text = "Tight End"
        '
        'lblLT
        '
        Me.lblLT.AutoSize = True
        Me.lblLT.Location = New System.Drawing.Point(12, 266)
        Me.lblLT.Name = "lblLT"
        Me.lblLT.Size = New System.Drawing.Size(61, 13)
        Me.lblLT.TabIndex = 18
        Me.lblLT.Text = "Left Tackle"
        '
        'lblLG
        '
        Me.lblLG.AutoSize = True
        Me.lblLG.Location = New System.Drawing.Point(12, 292)
        Me.lblLG.Name = "lblLG"
        Me.lblLG.Size = New System.Drawing.Size(57, 13)
        Me.lblLG.TabIndex = 19
        Me.lblLG.Text = "Left Guard"
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Location = New System.Drawing.Point(12, 318)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(38, 13)
        Me.lblC.TabIndex = 20
        Me.lblC.Text = "Center"
        '
        'lblRG
        '
        Me.lblRG.AutoSize = True
        Me.lblRG.Location = New System.Drawing.Point(12, 344)
        Me.lblRG.Name = "lblRG"
        Me.lblRG.Size = New System.Drawing.Size(64, 13)
        Me.lblRG.TabIndex = 21
        Me.lblRG.Text = "Right Guard"
        '
        'lblRT
        '
        Me.lblRT.AutoSize = True
        Me.lblRT.Location = New System.Drawing.Point(12, 370)
        Me.lblRT.Name = "lblRT"
        Me.lblRT.Size = New System.Drawing.Size(68, 13)
        Me.lblRT.TabIndex = 22
        Me.lblRT.Text = "Right Tackle"
        '
        'lblDE1
        '
        Me.lblDE1.AutoSize = True
        Me.lblDE1.Location = New System.Drawing.Point(327, 114)
        Me.lblDE1.Name = "lblDE1"
        Me.lblDE1.Size = New System.Drawing.Size(77, 13)
        Me.lblDE1.TabIndex = 23
        Me.lblDE1.Text = "Defensive End"
        '
        'lblDT1
        '
        Me.lblDT1.AutoSize = True
        Me.lblDT1.Location = New System.Drawing.Point(327, 140)
        Me.lblDT1.Name = "lblDT1"
        Me.lblDT1.Size = New System.Drawing.Size(91, 13)
        Me.lblDT1.TabIndex = 24
        Me.lblDT1.Text = "Defensive Tackle"
        '
        'lblDT2
        '
        Me.lblDT2.AutoSize = True
        Me.lblDT2.Location = New System.Drawing.Point(327, 166)
        Me.lblDT2.Name = "lblDT2"
        Me.lblDT2.Size = New System.Drawing.Size(91, 13)
        Me.lblDT2.TabIndex = 25
        Me.lblDT2.Text = "Defensive Tackle"
        '
        'lblDE2
        '
        Me.lblDE2.AutoSize = True
        Me.lblDE2.Location = New System.Drawing.Point(327, 192)
        Me.lblDE2.Name = "lblDE2"
        Me.lblDE2.Size = New System.Drawing.Size(77, 13)
        Me.lblDE2.TabIndex = 26
        Me.lblDE2.Text = "Defensive End"
        '
        'lblOLB1
        '
        Me.lblOLB1.AutoSize = True
        Me.lblOLB1.Location = New System.Drawing.Point(327, 215)
        Me.lblOLB1.Name = "lblOLB1"
        Me.lblOLB1.Size = New System.Drawing.Size(99, 13)
        Me.lblOLB1.TabIndex = 27
        Me.lblOLB1.Text = "Outside Linebacker"
        '
        'lblMLB
        '
        Me.lblMLB.AutoSize = True
        Me.lblMLB.Location = New System.Drawing.Point(327, 240)
        Me.lblMLB.Name = "lblMLB"
        Me.lblMLB.Size = New System.Drawing.Size(94, 13)
        Me.lblMLB.TabIndex = 28
        Me.lblMLB.Text = "Middle Linebacker"
        '
        'lblOLB2
        '
        Me.lblOLB2.AutoSize = True
        Me.lblOLB2.Location = New System.Drawing.Point(327, 266)
        Me.lblOLB2.Name = "lblOLB2"
        Me.lblOLB2.Size = New System.Drawing.Size(99, 13)
        Me.lblOLB2.TabIndex = 29
        Me.lblOLB2.Text = "Outside Linebacker"
        '
        'lblCB1
        '
        Me.lblCB1.AutoSize = True
        Me.lblCB1.Location = New System.Drawing.Point(327, 292)
        Me.lblCB1.Name = "lblCB1"
        Me.lblCB1.Size = New System.Drawing.Size(62, 13)
        Me.lblCB1.TabIndex = 30
        Me.lblCB1.Text = "Cornerback"
        '
        'lblS1
        '
        Me.lblS1.AutoSize = True
        Me.lblS1.Location = New System.Drawing.Point(327, 318)
        Me.lblS1.Name = "lblS1"
        Me.lblS1.Size = New System.Drawing.Size(37, 13)
        Me.lblS1.TabIndex = 31
        Me.lblS1.Text = "Safety"
        '
        'lblS2
        '
        Me.lblS2.AutoSize = True
        Me.lblS2.Location = New System.Drawing.Point(327, 344)
        Me.lblS2.Name = "lblS2"
        Me.lblS2.Size = New System.Drawing.Size(37, 13)
        Me.lblS2.TabIndex = 32
        Me.lblS2.Text = "Safety"
        '
        'lblCB2
        '
        Me.lblCB2.AutoSize = True
        Me.lblCB2.Location = New System.Drawing.Point(327, 370)
        Me.lblCB2.Name = "lblCB2"
        Me.lblCB2.Size = New System.Drawing.Size(62, 13)
        Me.lblCB2.TabIndex = 33
        Me.lblCB2.Text = "Cornerback"
        '
        'txtDE1
        '
        Me.txtDE1.ForeColor = System.Drawing.Color.Black
        Me.txtDE1.Location = New System.Drawing.Point(435, 111)
        Me.txtDE1.Name = "txtDE1"
        Me.txtDE1.ReadOnly = True
        Me.txtDE1.Size = New System.Drawing.Size(133, 20)
        Me.txtDE1.TabIndex = 34
        Me.txtDE1.TabStop = False
        '
        'txtDT1
        '
        Me.txtDT1.ForeColor = System.Drawing.Color.Black
        Me.txtDT1.Location = New System.Drawing.Point(435, 137)
        Me.txtDT1.Name = "txtDT1"
        Me.txtDT1.ReadOnly = True
        Me.txtDT1.Size = New System.Drawing.Size(133, 20)
        Me.txtDT1.TabIndex = 35
        Me.txtDT1.TabStop = False
        '
        'txtDT2
        '
        Me.txtDT2.ForeColor = System.Drawing.Color.Black
        Me.txtDT2.Location = New System.Drawing.Point(435, 163)
        Me.txtDT2.Name = "txtDT2"
        Me.txtDT2.ReadOnly = True
        Me.txtDT2.Size = New System.Drawing.Size(138, 20)
        Me.txtDT2.TabIndex = 36
        Me.txtDT2.TabStop = False
        '
        'txtDE2
        '
        Me.txtDE2.ForeColor = System.Drawing.Color.Black
        Me.txtDE2.Location = New System.Drawing.Point(435, 189)
        Me.txtDE2.Name = "txtDE2"
        Me.txtDE2.ReadOnly = True
        Me.txtDE2.Size = New System.Drawing.Size(133, 20)
        Me.txtDE2.TabIndex = 37
        Me.txtDE2.TabStop = False
        '
        'txtOLB1
        '
        Me.txtOLB1.ForeColor = System.Drawing.Color.Black
        Me.txtOLB1.Location = New System.Drawing.Point(435, 212)
        Me.txtOLB1.Name = "txtOLB1"
        Me.txtOLB1.ReadOnly = True
        Me.txtOLB1.Size = New System.Drawing.Size(133, 20)
        Me.txtOLB1.TabIndex = 38
        Me.txtOLB1.TabStop = False
        '
        'txtMLB
        '
        Me.txtMLB.ForeColor = System.Drawing.Color.Black
        Me.txtMLB.Location = New System.Drawing.Point(435, 237)
        Me.txtMLB.Name = "txtMLB"
        Me.txtMLB.ReadOnly = True
        Me.txtMLB.Size = New System.Drawing.Size(133, 20)
        Me.txtMLB.TabIndex = 39
        Me.txtMLB.TabStop = False
        '
        'txtOLB2
        '
        Me.txtOLB2.ForeColor = System.Drawing.Color.Black
        Me.txtOLB2.Location = New System.Drawing.Point(435, 263)
        Me.txtOLB2.Name = "txtOLB2"
        Me.txtOLB2.ReadOnly = True
        Me.txtOLB2.Size = New System.Drawing.Size(133, 20)
        Me.txtOLB2.TabIndex = 40
        Me.txtOLB2.TabStop = False
        '
        'txtCB1
        '
        Me.txtCB1.ForeColor = System.Drawing.Color.Black
        Me.txtCB1.Location = New System.Drawing.Point(435, 289)
        Me.txtCB1.Name = "txtCB1"
        Me.txtCB1.ReadOnly = True
        Me.txtCB1.Size = New System.Drawing.Size(133, 20)
        Me.txtCB1.TabIndex = 41
        Me.txtCB1.TabStop = False
        '
        'txtS1
        '
        Me.txtS1.ForeColor = System.Drawing.Color.Black
        Me.txtS1.Location = New System.Drawing.Point(435, 315)
        Me.txtS1.Name = "txtS1"
        Me.txtS1.ReadOnly = True
        Me.txtS1.Size = New System.Drawing.Size(133, 20)
        Me.txtS1.TabIndex = 42
        Me.txtS1.TabStop = False
        '
        'txtS2
        '
        Me.txtS2.ForeColor = System.Drawing.Color.Black
        Me.txtS2.Location = New System.Drawing.Point(435, 341)
        Me.txtS2.Name = "txtS2"
        Me.txtS2.ReadOnly = True
        Me.txtS2.Size = New System.Drawing.Size(133, 20)
        Me.txtS2.TabIndex = 43
        Me.txtS2.TabStop = False
        '
        'txtCB2
        '
        Me.txtCB2.ForeColor = System.Drawing.Color.Black
        Me.txtCB2.Location = New System.Drawing.Point(435, 367)
        Me.txtCB2.Name = "txtCB2"
        Me.txtCB2.ReadOnly = True
        Me.txtCB2.Size = New System.Drawing.Size(133, 20)
        Me.txtCB2.TabIndex = 44
        Me.txtCB2.TabStop = False
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(251, 27)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.TabIndex = 45
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnGiveUp
        '
        Me.btnGiveUp.Location = New System.Drawing.Point(493, 48)
        Me.btnGiveUp.Name = "btnGiveUp"
        Me.btnGiveUp.Size = New System.Drawing.Size(75, 23)
        Me.btnGiveUp.TabIndex = 46
        Me.btnGiveUp.Text = "Give Up"
        Me.btnGiveUp.UseVisualStyleBackColor = True
        '
        'lblTotalScore
        '
        Me.lblTotalScore.AutoSize = True
        Me.lblTotalScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalScore.Location = New System.Drawing.Point(283, 53)
        Me.lblTotalScore.Name = "lblTotalScore"
        Me.lblTotalScore.Size = New System.Drawing.Size(37, 16)
        Me.lblTotalScore.TabIndex = 47
        Me.lblTotalScore.Text = "/  22"
        '
        'lblTimer
        '
        Me.lblTimer.AutoSize = True
        Me.lblTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimer.Location = New System.Drawing.Point(12, 44)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(58, 25)
        Me.lblTimer.TabIndex = 48
        Me.lblTimer.Text = "5:00"
        '
        'txtEnterName
        '
        Me.txtEnterName.Location = New System.Drawing.Point(231, 72)
        Me.txtEnterName.Name = "txtEnterName"
        Me.txtEnterName.Size = New System.Drawing.Size(133, 20)
        Me.txtEnterName.TabIndex = 0
        Me.txtEnterName.TabStop = False
        '
        'lblScore
        '
        Me.lblScore.AutoSize = True
        Me.lblScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.Location = New System.Drawing.Point(261, 53)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(16, 16)
        Me.lblScore.TabIndex = 50
        Me.lblScore.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Colts_Championship_Rosters_Quiz.My.Resources.Resources.colts_logo
        Me.ClientSize = New System.Drawing.Size(585, 426)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.txtEnterName)
        Me.Controls.Add(Me.lblTimer)
        Me.Controls.Add(Me.lblTotalScore)
        Me.Controls.Add(Me.btnGiveUp)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.txtCB2)
        Me.Controls.Add(Me.txtS2)
        Me.Controls.Add(Me.txtS1)
        Me.Controls.Add(Me.txtCB1)
        Me.Controls.Add(Me.txtOLB2)
        Me.Controls.Add(Me.txtMLB)
        Me.Controls.Add(Me.txtOLB1)
        Me.Controls.Add(Me.txtDE2)
        Me.Controls.Add(Me.txtDT2)
        Me.Controls.Add(Me.txtDT1)
        Me.Controls.Add(Me.txtDE1)
        Me.Controls.Add(Me.lblCB2)
        Me.Controls.Add(Me.lblS2)
        Me.Controls.Add(Me.lblS1)
        Me.Controls.Add(Me.lblCB1)
        Me.Controls.Add(Me.lblOLB2)
        Me.Controls.Add(Me.lblMLB)
        Me.Controls.Add(Me.lblOLB1)
        Me.Controls.Add(Me.lblDE2)
        Me.Controls.Add(Me.lblDT2)
        Me.Controls.Add(Me.lblDT1)
        Me.Controls.Add(Me.lblDE1)
        Me.Controls.Add(Me.lblRT)
        Me.Controls.Add(Me.lblRG)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblLG)
        Me.Controls.Add(Me.lblLT)
        Me.Controls.Add(Me.lblTE)
        Me.Controls.Add(Me.lblWR2)
        Me.Controls.Add(Me.lblHB2)
        Me.Controls.Add(Me.lblHB1)
        Me.Controls.Add(Me.lblFB)
        Me.Controls.Add(Me.lblQB)
        Me.Controls.Add(Me.txtRT)
        Me.Controls.Add(Me.txtRG)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.txtLG)
        Me.Controls.Add(Me.txtLT)
        Me.Controls.Add(Me.txtTE)
        Me.Controls.Add(Me.txtWR2)
        Me.Controls.Add(Me.txtWR)
        Me.Controls.Add(Me.txtHB1)
        Me.Controls.Add(Me.txtFB)
        Me.Controls.Add(Me.txtQB)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form5"
        Me.Text = "1970 Super Bowl V Champion Baltimore Colts"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtQB As System.Windows.Forms.TextBox
    Friend WithEvents txtFB As System.Windows.Forms.TextBox
    Friend WithEvents txtHB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWR As System.Windows.Forms.TextBox
    Friend WithEvents txtWR2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTE As System.Windows.Forms.TextBox
    Friend WithEvents txtLT As System.Windows.Forms.TextBox
    Friend WithEvents txtLG As System.Windows.Forms.TextBox
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents txtRG As System.Windows.Forms.TextBox
    Friend WithEvents txtRT As System.Windows.Forms.TextBox
    Friend WithEvents lblQB As System.Windows.Forms.Label
    Friend WithEvents lblFB As System.Windows.Forms.Label
    Friend WithEvents lblHB1 As System.Windows.Forms.Label
    Friend WithEvents lblHB2 As System.Windows.Forms.Label
    Friend WithEvents lblWR2 As System.Windows.Forms.Label
    Friend WithEvents lblTE As System.Windows.Forms.Label
    Friend WithEvents lblLT As System.Windows.Forms.Label
    Friend WithEvents lblLG As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblRG As System.Windows.Forms.Label
    Friend WithEvents lblRT As System.Windows.Forms.Label
    Friend WithEvents lblDE1 As System.Windows.Forms.Label
    Friend WithEvents lblDT1 As System.Windows.Forms.Label
    Friend WithEvents lblDT2 As System.Windows.Forms.Label
    Friend WithEvents lblDE2 As System.Windows.Forms.Label
    Friend WithEvents lblOLB1 As System.Windows.Forms.Label
    Friend WithEvents lblMLB As System.Windows.Forms.Label
    Friend WithEvents lblOLB2 As System.Windows.Forms.Label
    Friend WithEvents lblCB1 As System.Windows.Forms.Label
    Friend WithEvents lblS1 As System.Windows.Forms.Label
    Friend WithEvents lblS2 As System.Windows.Forms.Label
    Friend WithEvents lblCB2 As System.Windows.Forms.Label
    Friend WithEvents txtDE1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDE2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOLB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLB As System.Windows.Forms.TextBox
    Friend WithEvents txtOLB2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtS1 As System.Windows.Forms.TextBox
    Friend WithEvents txtS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCB2 As System.Windows.Forms.TextBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnGiveUp As System.Windows.Forms.Button
    Friend WithEvents lblTotalScore As System.Windows.Forms.Label
    Friend WithEvents lblTimer As System.Windows.Forms.Label
    Friend WithEvents txtEnterName As System.Windows.Forms.TextBox
    Friend WithEvents MenuToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StartOverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
