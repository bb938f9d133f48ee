Partial Class frmBearInfo3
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
    Friend WithEvents lblHowOld As System.Windows.Forms.Label
    Friend WithEvents lblNewBear As System.Windows.Forms.Label
    Friend WithEvents lblMiddleAged As System.Windows.Forms.Label
    Friend WithEvents lblOldBear As System.Windows.Forms.Label
    Friend WithEvents lblNewChange As System.Windows.Forms.Label
    Friend WithEvents lblMiddleChange As System.Windows.Forms.Label
    Friend WithEvents lblOldChange As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuExit3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuProgram3 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblHowOld = New System.Windows.Forms.Label
        Me.lblNewBear = New System.Windows.Forms.Label
        Me.lblMiddleAged = New System.Windows.Forms.Label
        Me.lblOldBear = New System.Windows.Forms.Label
        Me.lblNewChange = New System.Windows.Forms.Label
        Me.lblMiddleChange = New System.Windows.Forms.Label
        Me.lblOldChange = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuProgram3 = New System.Windows.Forms.MenuItem
        Me.mnuExit3 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'lblHowOld
        '
        Me.lblHowOld.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHowOld.Location = New System.Drawing.Point(8, 40)
        Me.lblHowOld.Name = "lblHowOld"
        Me.lblHowOld.Size = New System.Drawing.Size(560, 64)
        Me.lblHowOld.TabIndex = 0
        Me.lblHowOld.Text = "How long have you had your bear?"
        Me.lblHowOld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNewBear
        '
        Me.lblNewBear.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewBear.Location = New System.Drawing.Point(16, 128)
        Me.lblNewBear.Name = "lblNewBear"
        Me.lblNewBear.Size = New System.Drawing.Size(160, 24)
        Me.lblNewBear.TabIndex = 1
        Me.lblNewBear.Text = "new - 6 years"
        Me.lblNewBear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiddleAged
        '
        Me.lblMiddleAged.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiddleAged.Location = New System.Drawing.Point(216, 128)
        Me.lblMiddleAged.Name = "lblMiddleAged"
        Me.lblMiddleAged.Size = New System.Drawing.Size(152, 24)
        Me.lblMiddleAged.TabIndex = 2
        Me.lblMiddleAged.Text = "7 - 16 years"
        Me.lblMiddleAged.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOldBear
        '
        Me.lblOldBear.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOldBear.Location = New System.Drawing.Point(408, 128)
        Me.lblOldBear.Name = "lblOldBear"
        Me.lblOldBear.Size = New System.Drawing.Size(152, 24)
        Me.lblOldBear.TabIndex = 3
        Me.lblOldBear.Text = "17 and older"
        Me.lblOldBear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNewChange
        '
        Me.lblNewChange.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewChange.Location = New System.Drawing.Point(16, 152)
        Me.lblNewChange.Name = "lblNewChange"
        Me.lblNewChange.Size = New System.Drawing.Size(160, 104)
        Me.lblNewChange.TabIndex = 4
        Me.lblNewChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMiddleChange
        '
        Me.lblMiddleChange.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiddleChange.Location = New System.Drawing.Point(216, 152)
        Me.lblMiddleChange.Name = "lblMiddleChange"
        Me.lblMiddleChange.Size = New System.Drawing.Size(152, 104)
        Me.lblMiddleChange.TabIndex = 5
        Me.lblMiddleChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblOldChange
        '
        Me.lblOldChange.Font = New System.Drawing.Font("Snap ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOldChange.Location = New System.Drawing.Point(408, 152)
        Me.lblOldChange.Name = "lblOldChange"
        Me.lblOldChange.Size = New System.Drawing.Size(152, 104)
        Me.lblOldChange.TabIndex = 6
        Me.lblOldChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProgram3})
        '
        'mnuProgram3
        '
        Me.mnuProgram3.Index = 0
        Me.mnuProgram3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit3})
        Me.mnuProgram3.Text = "Program"
        '
        'mnuExit3
        '
        Me.mnuExit3.Index = 0
        Me.mnuExit3.Text = "Exit"
        '
        'frmBearInfo3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(568, 265)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblOldChange)
        Me.Controls.Add(Me.lblMiddleChange)
        Me.Controls.Add(Me.lblNewChange)
        Me.Controls.Add(Me.lblOldBear)
        Me.Controls.Add(Me.lblMiddleAged)
        Me.Controls.Add(Me.lblNewBear)
        Me.Controls.Add(Me.lblHowOld)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmBearInfo3"
        Me.Text = "Bear Information"
        Me.ResumeLayout(False)

    End Sub

End Class
