Partial Public Class FightForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents picTank2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTank1 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrShoot As System.Windows.Forms.Timer
    Friend WithEvents tmrMoveShot2 As System.Windows.Forms.Timer
    Friend WithEvents tmrMove As System.Windows.Forms.Timer
    Friend WithEvents tmrMoveShot1 As System.Windows.Forms.Timer
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FightForm))
        Me.picTank2 = New System.Windows.Forms.PictureBox()
        Me.picTank1 = New System.Windows.Forms.PictureBox()
        Me.tmrShoot = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMoveShot2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMove = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMoveShot1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblPlayer2 = New System.Windows.Forms.Label()
        Me.lblPlayer1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'picTank2
        '
        Me.picTank2.Image = CType(resources.GetObject("picTank2.Image"), System.Drawing.Image)
        Me.picTank2.Location = New System.Drawing.Point(184, 24)
        Me.picTank2.Name = "picTank2"
        Me.picTank2.TabIndex = 5
        Me.picTank2.TabStop = False
        '
        'picTank1
        '
        Me.picTank1.Image = CType(resources.GetObject("picTank1.Image"), System.Drawing.Image)
        Me.picTank1.Location = New System.Drawing.Point(184, 240)
        Me.picTank1.Name = "picTank1"
        Me.picTank1.TabIndex = 6
        Me.picTank1.TabStop = False
        '
        'tmrShoot
        '
        Me.tmrShoot.Interval = 4
        '
        'tmrMoveShot2
        '
        Me.tmrMoveShot2.Interval = 1
        '
        'tmrMove
        '
        Me.tmrMove.Enabled = True
        Me.tmrMove.Interval = 5
        '
        'tmrMoveShot1
        '
        Me.tmrMoveShot1.Interval = 1
        '
        'lblPlayer2
        '
        Me.lblPlayer2.BackColor = System.Drawing.Color.Yellow
        Me.lblPlayer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer2.Location = New System.Drawing.Point(184, 5)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.lblPlayer2.Size = New System.Drawing.Size(100, 16)
        Me.lblPlayer2.TabIndex = 7
        '
        'lblPlayer1
        '
        Me.lblPlayer1.BackColor = System.Drawing.Color.Yellow
        Me.lblPlayer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer1.Location = New System.Drawing.Point(184, 295)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.lblPlayer1.Size = New System.Drawing.Size(100, 16)
        Me.lblPlayer1.TabIndex = 8
        '
        'FightForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(517, 316)
        Me.Controls.Add(Me.lblPlayer1)
        Me.Controls.Add(Me.lblPlayer2)
        Me.Controls.Add(Me.picTank1)
        Me.Controls.Add(Me.picTank2)
        Me.MaximizeBox = False
        Me.Name = "FightForm"
        Me.Text = "FightForm"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
