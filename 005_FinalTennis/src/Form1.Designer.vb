<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.btnForehand = New System.Windows.Forms.Button()
        Me.btnBackhand = New System.Windows.Forms.Button()
        Me.lblSetscore = New System.Windows.Forms.Label()
        Me.lblhyphen = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblMygamescore = New System.Windows.Forms.Label()
        Me.lblhypen2 = New System.Windows.Forms.Label()
        Me.lblOpponentgamescore = New System.Windows.Forms.Label()
        Me.lblMysetscore = New System.Windows.Forms.Label()
        Me.lblOpponentsetscore = New System.Windows.Forms.Label()
        Me.lblMatchscore = New System.Windows.Forms.Label()
        Me.lblHyphen5 = New System.Windows.Forms.Label()
        Me.lblMymatchscore = New System.Windows.Forms.Label()
        Me.lblOpponentmatchscore = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnQuestioncall = New System.Windows.Forms.Button()
        Me.btnthrowracquet = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OfficialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetTrainerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartMatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForfeitMatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblNameme = New System.Windows.Forms.Label()
        Me.lblNameopponent = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnForehand
        '
        Me.btnForehand.Location = New System.Drawing.Point(7, 19)
        Me.btnForehand.Name = "btnForehand"
        Me.btnForehand.Size = New System.Drawing.Size(84, 23)
        Me.btnForehand.TabIndex = 0
        Me.btnForehand.Text = "Hit Forehand"
        Me.btnForehand.UseVisualStyleBackColor = True
        '
        'btnBackhand
        '
        Me.btnBackhand.Location = New System.Drawing.Point(160, 19)
        Me.btnBackhand.Name = "btnBackhand"
        Me.btnBackhand.Size = New System.Drawing.Size(83, 23)
        Me.btnBackhand.TabIndex = 1
        Me.btnBackhand.Text = "Hit Backhand"
        Me.btnBackhand.UseVisualStyleBackColor = True
        '
        'lblSetscore
        '
        Me.lblSetscore.AutoSize = True
        Me.lblSetscore.Location = New System.Drawing.Point(49, 191)
        Me.lblSetscore.Name = "lblSetscore"
        Me.lblSetscore.Size = New System.Drawing.Size(54, 13)
        Me.lblSetscore.TabIndex = 2
        Me.lblSetscore.Text = "Set Score"
        '
        'lblhyphen
        '
        Me.lblhyphen.AutoSize = True
        Me.lblhyphen.Location = New System.Drawing.Point(66, 214)
        Me.lblhyphen.Name = "lblhyphen"
        Me.lblhyphen.Size = New System.Drawing.Size(13, 13)
        Me.lblhyphen.TabIndex = 3
        Me.lblhyphen.Text = "--"
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(200, 206)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(0, 24)
        Me.lblMessage.TabIndex = 4
        '
        'lblMygamescore
        '
        Me.lblMygamescore.AutoSize = True
        Me.lblMygamescore.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMygamescore.Location = New System.Drawing.Point(82, 62)
        Me.lblMygamescore.Name = "lblMygamescore"
        Me.lblMygamescore.Size = New System.Drawing.Size(0, 29)
        Me.lblMygamescore.TabIndex = 6
        '
        'lblhypen2
        '
        Me.lblhypen2.AutoSize = True
        Me.lblhypen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhypen2.Location = New System.Drawing.Point(125, 62)
        Me.lblhypen2.Name = "lblhypen2"
        Me.lblhypen2.Size = New System.Drawing.Size(21, 29)
        Me.lblhypen2.TabIndex = 7
        Me.lblhypen2.Text = "-"
        '
        'lblOpponentgamescore
        '
        Me.lblOpponentgamescore.AutoSize = True
        Me.lblOpponentgamescore.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpponentgamescore.Location = New System.Drawing.Point(167, 62)
        Me.lblOpponentgamescore.Name = "lblOpponentgamescore"
        Me.lblOpponentgamescore.Size = New System.Drawing.Size(0, 29)
        Me.lblOpponentgamescore.TabIndex = 8
        '
        'lblMysetscore
        '
        Me.lblMysetscore.AutoSize = True
        Me.lblMysetscore.Location = New System.Drawing.Point(49, 214)
        Me.lblMysetscore.Name = "lblMysetscore"
        Me.lblMysetscore.Size = New System.Drawing.Size(0, 13)
        Me.lblMysetscore.TabIndex = 9
        '
        'lblOpponentsetscore
        '
        Me.lblOpponentsetscore.AutoSize = True
        Me.lblOpponentsetscore.Location = New System.Drawing.Point(90, 215)
        Me.lblOpponentsetscore.Name = "lblOpponentsetscore"
        Me.lblOpponentsetscore.Size = New System.Drawing.Size(0, 13)
        Me.lblOpponentsetscore.TabIndex = 10
        '
        'lblMatchscore
        '
        Me.lblMatchscore.AutoSize = True
        Me.lblMatchscore.Location = New System.Drawing.Point(176, 191)
        Me.lblMatchscore.Name = "lblMatchscore"
        Me.lblMatchscore.Size = New System.Drawing.Size(68, 13)
        Me.lblMatchscore.TabIndex = 11
        Me.lblMatchscore.Text = "Match Score"
        '
        'lblHyphen5
        '
        Me.lblHyphen5.AutoSize = True
        Me.lblHyphen5.Location = New System.Drawing.Point(201, 214)
        Me.lblHyphen5.Name = "lblHyphen5"
        Me.lblHyphen5.Size = New System.Drawing.Size(13, 13)
        Me.lblHyphen5.TabIndex = 12
        Me.lblHyphen5.Text = "--"
        '
        'lblMymatchscore
        '
        Me.lblMymatchscore.AutoSize = True
        Me.lblMymatchscore.Location = New System.Drawing.Point(186, 214)
        Me.lblMymatchscore.Name = "lblMymatchscore"
        Me.lblMymatchscore.Size = New System.Drawing.Size(0, 13)
        Me.lblMymatchscore.TabIndex = 13
        '
        'lblOpponentmatchscore
        '
        Me.lblOpponentmatchscore.AutoSize = True
        Me.lblOpponentmatchscore.Location = New System.Drawing.Point(220, 214)
        Me.lblOpponentmatchscore.Name = "lblOpponentmatchscore"
        Me.lblOpponentmatchscore.Size = New System.Drawing.Size(0, 13)
        Me.lblOpponentmatchscore.TabIndex = 14
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnQuestioncall)
        Me.GroupBox1.Controls.Add(Me.btnthrowracquet)
        Me.GroupBox1.Controls.Add(Me.btnForehand)
        Me.GroupBox1.Controls.Add(Me.btnBackhand)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(268, 94)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hit a shot"
        '
        'btnQuestioncall
        '
        Me.btnQuestioncall.Location = New System.Drawing.Point(160, 65)
        Me.btnQuestioncall.Name = "btnQuestioncall"
        Me.btnQuestioncall.Size = New System.Drawing.Size(102, 23)
        Me.btnQuestioncall.TabIndex = 3
        Me.btnQuestioncall.Text = "Question the Call"
        Me.btnQuestioncall.UseVisualStyleBackColor = True
        '
        'btnthrowracquet
        '
        Me.btnthrowracquet.Location = New System.Drawing.Point(7, 65)
        Me.btnthrowracquet.Name = "btnthrowracquet"
        Me.btnthrowracquet.Size = New System.Drawing.Size(89, 23)
        Me.btnthrowracquet.TabIndex = 2
        Me.btnthrowracquet.Text = "Throw Racquet"
        Me.btnthrowracquet.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OfficialToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(292, 24)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OfficialToolStripMenuItem
        '
        Me.OfficialToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetTrainerToolStripMenuItem, Me.RestartMatchToolStripMenuItem, Me.ForfeitMatchToolStripMenuItem})
        Me.OfficialToolStripMenuItem.Name = "OfficialToolStripMenuItem"
        Me.OfficialToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.OfficialToolStripMenuItem.Text = "Official"
        '
        'GetTrainerToolStripMenuItem
        '
        Me.GetTrainerToolStripMenuItem.Name = "GetTrainerToolStripMenuItem"
        Me.GetTrainerToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.GetTrainerToolStripMenuItem.Text = "Get Trainer"
        '
        'RestartMatchToolStripMenuItem
        '
        Me.RestartMatchToolStripMenuItem.Name = "RestartMatchToolStripMenuItem"
        Me.RestartMatchToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.RestartMatchToolStripMenuItem.Text = "Restart Match"
        '
        'ForfeitMatchToolStripMenuItem
        '
        Me.ForfeitMatchToolStripMenuItem.Name = "ForfeitMatchToolStripMenuItem"
        Me.ForfeitMatchToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ForfeitMatchToolStripMenuItem.Text = "Forfeit Match"
        '
        'lblNameme
        '
        Me.lblNameme.AutoSize = True
        Me.lblNameme.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameme.Location = New System.Drawing.Point(47, 36)
        Me.lblNameme.Name = "lblNameme"
        Me.lblNameme.Size = New System.Drawing.Size(0, 25)
        Me.lblNameme.TabIndex = 17
        '
        'lblNameopponent
        '
        Me.lblNameopponent.AutoSize = True
        Me.lblNameopponent.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameopponent.Location = New System.Drawing.Point(147, 36)
        Me.lblNameopponent.Name = "lblNameopponent"
        Me.lblNameopponent.Size = New System.Drawing.Size(0, 25)
        Me.lblNameopponent.TabIndex = 18
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.lblNameopponent)
        Me.Controls.Add(Me.lblNameme)
        Me.Controls.Add(Me.lblOpponentmatchscore)
        Me.Controls.Add(Me.lblMymatchscore)
        Me.Controls.Add(Me.lblHyphen5)
        Me.Controls.Add(Me.lblMatchscore)
        Me.Controls.Add(Me.lblOpponentsetscore)
        Me.Controls.Add(Me.lblMysetscore)
        Me.Controls.Add(Me.lblOpponentgamescore)
        Me.Controls.Add(Me.lblhypen2)
        Me.Controls.Add(Me.lblMygamescore)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblhyphen)
        Me.Controls.Add(Me.lblSetscore)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Tennis Menace"
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnForehand As System.Windows.Forms.Button
    Friend WithEvents btnBackhand As System.Windows.Forms.Button
    Friend WithEvents lblSetscore As System.Windows.Forms.Label
    Friend WithEvents lblhyphen As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblMygamescore As System.Windows.Forms.Label
    Friend WithEvents lblhypen2 As System.Windows.Forms.Label
    Friend WithEvents lblOpponentgamescore As System.Windows.Forms.Label
    Friend WithEvents lblMysetscore As System.Windows.Forms.Label
    Friend WithEvents lblOpponentsetscore As System.Windows.Forms.Label
    Friend WithEvents lblMatchscore As System.Windows.Forms.Label
    Friend WithEvents lblHyphen5 As System.Windows.Forms.Label
    Friend WithEvents lblMymatchscore As System.Windows.Forms.Label
    Friend WithEvents lblOpponentmatchscore As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OfficialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnQuestioncall As System.Windows.Forms.Button
    Friend WithEvents btnthrowracquet As System.Windows.Forms.Button
    Friend WithEvents GetTrainerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestartMatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForfeitMatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblNameme As System.Windows.Forms.Label
    Friend WithEvents lblNameopponent As System.Windows.Forms.Label

End Class
