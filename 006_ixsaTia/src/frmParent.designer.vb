Partial Class frmParent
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

    Friend WithEvents mnuProgram As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEnterCode As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInstuctions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBackgroundInfo As System.Windows.Forms.MenuItem
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents mnuCheat As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStory As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRank As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents mnuClearcodes As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCredits As System.Windows.Forms.MenuItem
    Friend WithEvents mnuValrito As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMe As System.Windows.Forms.MenuItem
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuMain = New System.Windows.Forms.MainMenu
        Me.mnuProgram = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuCheat = New System.Windows.Forms.MenuItem
        Me.mnuEnterCode = New System.Windows.Forms.MenuItem
        Me.mnuClearcodes = New System.Windows.Forms.MenuItem
        Me.mnuStory = New System.Windows.Forms.MenuItem
        Me.mnuBackgroundInfo = New System.Windows.Forms.MenuItem
        Me.mnuInstuctions = New System.Windows.Forms.MenuItem
        Me.mnuRank = New System.Windows.Forms.MenuItem
        Me.btnStart = New System.Windows.Forms.Button
        Me.mnuCredits = New System.Windows.Forms.MenuItem
        Me.mnuValrito = New System.Windows.Forms.MenuItem
        Me.mnuMe = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProgram, Me.mnuCheat, Me.mnuStory, Me.mnuCredits})
        '
        'mnuProgram
        '
        Me.mnuProgram.Index = 0
        Me.mnuProgram.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.mnuProgram.Text = "Program"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'mnuCheat
        '
        Me.mnuCheat.Index = 1
        Me.mnuCheat.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEnterCode, Me.mnuClearcodes})
        Me.mnuCheat.Text = "Cheat"
        '
        'mnuEnterCode
        '
        Me.mnuEnterCode.Index = 0
        Me.mnuEnterCode.Text = "Enter Code"
        '
        'mnuClearcodes
        '
        Me.mnuClearcodes.Index = 1
        Me.mnuClearcodes.Text = "Clear codes"
        '
        'mnuStory
        '
        Me.mnuStory.Index = 2
        Me.mnuStory.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBackgroundInfo, Me.mnuInstuctions, Me.mnuRank})
        Me.mnuStory.Text = "Information"
        '
        'mnuBackgroundInfo
        '
        Me.mnuBackgroundInfo.Index = 0
        Me.mnuBackgroundInfo.Text = "Background info"
        '
        'mnuInstuctions
        '
        Me.mnuInstuctions.Index = 1
        Me.mnuInstuctions.Text = "Instructions"
        '
        'mnuRank
        '
        Me.mnuRank.Index = 2
        Me.mnuRank.Text = "Rank info"
        '
        'btnStart
        '
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Location = New System.Drawing.Point(64, 40)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(160, 152)
        Me.btnStart.TabIndex = 0
        Me.btnStart.Text = "Start Game"
        '
        'mnuCredits
        '
        Me.mnuCredits.Index = 3
        Me.mnuCredits.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuValrito, Me.mnuMe})
        Me.mnuCredits.Text = "Credits"
        '
        'mnuValrito
        '
        Me.mnuValrito.Index = 0
        Me.mnuValrito.Text = "Robin"
        '
        'mnuMe
        '
        Me.mnuMe.Index = 1
        Me.mnuMe.Text = "Me"
        '
        'frmParent
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.btnStart)
        Me.IsMdiContainer = True
        Me.Menu = Me.mnuMain
        Me.Name = "frmParent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "BririNo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
