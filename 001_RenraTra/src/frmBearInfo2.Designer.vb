Partial Public Class frmBearInfo2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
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
    Friend WithEvents lblWhatSize As System.Windows.Forms.Label
    Friend WithEvents lblSmall As System.Windows.Forms.Label
    Friend WithEvents lblMedium As System.Windows.Forms.Label
    Friend WithEvents lblLarge As System.Windows.Forms.Label
    Friend WithEvents picSmallBear As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents picLargeBear As System.Windows.Forms.PictureBox
    Friend WithEvents picMediumBear As System.Windows.Forms.PictureBox
    Friend WithEvents mnuProgram2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit2 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBearInfo2))
        Me.lblWhatSize = New System.Windows.Forms.Label
        Me.lblSmall = New System.Windows.Forms.Label
        Me.lblMedium = New System.Windows.Forms.Label
        Me.lblLarge = New System.Windows.Forms.Label
        Me.picSmallBear = New System.Windows.Forms.PictureBox
        Me.picLargeBear = New System.Windows.Forms.PictureBox
        Me.picMediumBear = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuProgram2 = New System.Windows.Forms.MenuItem
        Me.mnuExit2 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'lblWhatSize
        '
        Me.lblWhatSize.Font = New System.Drawing.Font("Snap ITC", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWhatSize.Location = New System.Drawing.Point(8, 24)
        Me.lblWhatSize.Name = "lblWhatSize"
        Me.lblWhatSize.Size = New System.Drawing.Size(632, 48)
        Me.lblWhatSize.TabIndex = 0
        Me.lblWhatSize.Text = "What size is your bear?"
        Me.lblWhatSize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSmall
        '
        Me.lblSmall.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmall.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblSmall.Location = New System.Drawing.Point(8, 240)
        Me.lblSmall.Name = "lblSmall"
        Me.lblSmall.Size = New System.Drawing.Size(200, 48)
        Me.lblSmall.TabIndex = 1
        Me.lblSmall.Text = "Small"
        Me.lblSmall.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMedium
        '
        Me.lblMedium.Font = New System.Drawing.Font("Snap ITC", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedium.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblMedium.Location = New System.Drawing.Point(224, 240)
        Me.lblMedium.Name = "lblMedium"
        Me.lblMedium.Size = New System.Drawing.Size(208, 48)
        Me.lblMedium.TabIndex = 2
        Me.lblMedium.Text = "Medium"
        Me.lblMedium.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLarge
        '
        Me.lblLarge.Font = New System.Drawing.Font("Snap ITC", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarge.ForeColor = System.Drawing.Color.Navy
        Me.lblLarge.Location = New System.Drawing.Point(448, 240)
        Me.lblLarge.Name = "lblLarge"
        Me.lblLarge.Size = New System.Drawing.Size(184, 64)
        Me.lblLarge.TabIndex = 3
        Me.lblLarge.Text = "Large"
        Me.lblLarge.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picSmallBear
        '
        Me.picSmallBear.BackgroundImage = CType(resources.GetObject("picSmallBear.BackgroundImage"), System.Drawing.Image)
        Me.picSmallBear.Location = New System.Drawing.Point(56, 136)
        Me.picSmallBear.Name = "picSmallBear"
        Me.picSmallBear.Size = New System.Drawing.Size(96, 96)
        Me.picSmallBear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picSmallBear.TabIndex = 4
        Me.picSmallBear.TabStop = False
        '
        'picLargeBear
        '
        Me.picLargeBear.BackgroundImage = CType(resources.GetObject("picLargeBear.BackgroundImage"), System.Drawing.Image)
        Me.picLargeBear.Location = New System.Drawing.Point(488, 80)
        Me.picLargeBear.Name = "picLargeBear"
        Me.picLargeBear.Size = New System.Drawing.Size(100, 152)
        Me.picLargeBear.TabIndex = 5
        Me.picLargeBear.TabStop = False
        '
        'picMediumBear
        '
        Me.picMediumBear.BackgroundImage = CType(resources.GetObject("picMediumBear.BackgroundImage"), System.Drawing.Image)
        Me.picMediumBear.Location = New System.Drawing.Point(272, 112)
        Me.picMediumBear.Name = "picMediumBear"
        Me.picMediumBear.Size = New System.Drawing.Size(100, 120)
        Me.picMediumBear.TabIndex = 6
        Me.picMediumBear.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProgram2})
        '
        'mnuProgram2
        '
        Me.mnuProgram2.Index = 0
        Me.mnuProgram2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit2})
        Me.mnuProgram2.Text = "Program"
        '
        'mnuExit2
        '
        Me.mnuExit2.Index = 0
        Me.mnuExit2.Text = "Exit"
        '
        'frmBearInfo2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(640, 325)
        Me.ControlBox = False
        Me.Controls.Add(Me.picMediumBear)
        Me.Controls.Add(Me.picLargeBear)
        Me.Controls.Add(Me.picSmallBear)
        Me.Controls.Add(Me.lblLarge)
        Me.Controls.Add(Me.lblMedium)
        Me.Controls.Add(Me.lblSmall)
        Me.Controls.Add(Me.lblWhatSize)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmBearInfo2"
        Me.Text = "Bear Information"
        Me.ResumeLayout(False)

    End Sub

End Class
