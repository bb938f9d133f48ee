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
        Me.btn1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstructionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn10 = New System.Windows.Forms.Button()
        Me.btn11 = New System.Windows.Forms.Button()
        Me.btn12 = New System.Windows.Forms.Button()
        Me.btn13 = New System.Windows.Forms.Button()
        Me.btn14 = New System.Windows.Forms.Button()
        Me.btn15 = New System.Windows.Forms.Button()
        Me.btn16 = New System.Windows.Forms.Button()
        Me.btn17 = New System.Windows.Forms.Button()
        Me.btn18 = New System.Windows.Forms.Button()
        Me.btn19 = New System.Windows.Forms.Button()
        Me.btn20 = New System.Windows.Forms.Button()
        Me.btn21 = New System.Windows.Forms.Button()
        Me.btn22 = New System.Windows.Forms.Button()
        Me.btn23 = New System.Windows.Forms.Button()
        Me.btn24 = New System.Windows.Forms.Button()
        Me.btn25 = New System.Windows.Forms.Button()
        Me.btn26 = New System.Windows.Forms.Button()
        Me.btn27 = New System.Windows.Forms.Button()
        Me.btn28 = New System.Windows.Forms.Button()
        Me.btn29 = New System.Windows.Forms.Button()
        Me.btn30 = New System.Windows.Forms.Button()
        Me.btn50 = New System.Windows.Forms.Button()
        Me.btn49 = New System.Windows.Forms.Button()
        Me.btn48 = New System.Windows.Forms.Button()
        Me.btn47 = New System.Windows.Forms.Button()
        Me.btn46 = New System.Windows.Forms.Button()
        Me.btn45 = New System.Windows.Forms.Button()
        Me.btn44 = New System.Windows.Forms.Button()
        Me.btn43 = New System.Windows.Forms.Button()
        Me.btn42 = New System.Windows.Forms.Button()
        Me.btn51 = New System.Windows.Forms.Button()
        Me.btn40 = New System.Windows.Forms.Button()
        Me.btn39 = New System.Windows.Forms.Button()
        Me.btn38 = New System.Windows.Forms.Button()
        Me.btn37 = New System.Windows.Forms.Button()
        Me.btn36 = New System.Windows.Forms.Button()
        Me.btn35 = New System.Windows.Forms.Button()
        Me.btn34 = New System.Windows.Forms.Button()
        Me.btn33 = New System.Windows.Forms.Button()
        Me.btn32 = New System.Windows.Forms.Button()
        Me.btn31 = New System.Windows.Forms.Button()
        Me.btn97 = New System.Windows.Forms.Button()
        Me.btn87 = New System.Windows.Forms.Button()
        Me.btn96 = New System.Windows.Forms.Button()
        Me.btn95 = New System.Windows.Forms.Button()
        Me.btn94 = New System.Windows.Forms.Button()
        Me.btn65 = New System.Windows.Forms.Button()
        Me.btn64 = New System.Windows.Forms.Button()
        Me.btn63 = New System.Windows.Forms.Button()
        Me.btn92 = New System.Windows.Forms.Button()
        Me.btn61 = New System.Windows.Forms.Button()
        Me.btn90 = New System.Windows.Forms.Button()
        Me.btn99 = New System.Windows.Forms.Button()
        Me.btn89 = New System.Windows.Forms.Button()
        Me.btn98 = New System.Windows.Forms.Button()
        Me.btn88 = New System.Windows.Forms.Button()
        Me.btn75 = New System.Windows.Forms.Button()
        Me.btn54 = New System.Windows.Forms.Button()
        Me.btn73 = New System.Windows.Forms.Button()
        Me.btn82 = New System.Windows.Forms.Button()
        Me.btn71 = New System.Windows.Forms.Button()
        Me.btn100 = New System.Windows.Forms.Button()
        Me.btn59 = New System.Windows.Forms.Button()
        Me.btn60 = New System.Windows.Forms.Button()
        Me.btn67 = New System.Windows.Forms.Button()
        Me.btn56 = New System.Windows.Forms.Button()
        Me.btn55 = New System.Windows.Forms.Button()
        Me.btn84 = New System.Windows.Forms.Button()
        Me.btn53 = New System.Windows.Forms.Button()
        Me.btn72 = New System.Windows.Forms.Button()
        Me.btn81 = New System.Windows.Forms.Button()
        Me.btn70 = New System.Windows.Forms.Button()
        Me.btn69 = New System.Windows.Forms.Button()
        Me.btn78 = New System.Windows.Forms.Button()
        Me.btn77 = New System.Windows.Forms.Button()
        Me.btn66 = New System.Windows.Forms.Button()
        Me.btn86 = New System.Windows.Forms.Button()
        Me.btn74 = New System.Windows.Forms.Button()
        Me.btn83 = New System.Windows.Forms.Button()
        Me.btn62 = New System.Windows.Forms.Button()
        Me.btn41 = New System.Windows.Forms.Button()
        Me.btn80 = New System.Windows.Forms.Button()
        Me.btn79 = New System.Windows.Forms.Button()
        Me.btn68 = New System.Windows.Forms.Button()
        Me.btn58 = New System.Windows.Forms.Button()
        Me.btn57 = New System.Windows.Forms.Button()
        Me.btn76 = New System.Windows.Forms.Button()
        Me.btn85 = New System.Windows.Forms.Button()
        Me.btn93 = New System.Windows.Forms.Button()
        Me.btn52 = New System.Windows.Forms.Button()
        Me.btn91 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.White
        Me.btn1.Location = New System.Drawing.Point(12, 33)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(50, 50)
        Me.btn1.TabIndex = 0
        Me.btn1.Tag = "1"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.InstructionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(578, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ProgramToolStripMenuItem.Text = "Program"
        '
        'ResToolStripMenuItem
        '
        Me.ResToolStripMenuItem.Name = "ResToolStripMenuItem"
        Me.ResToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.ResToolStripMenuItem.Text = "Reset"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'InstructionsToolStripMenuItem
        '
        Me.InstructionsToolStripMenuItem.Name = "InstructionsToolStripMenuItem"
        Me.InstructionsToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.InstructionsToolStripMenuItem.Text = "Instructions"
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.White
        Me.btn2.Location = New System.Drawing.Point(68, 33)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(50, 50)
        Me.btn2.TabIndex = 2
        Me.btn2.Tag = "2"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.Color.White
        Me.btn3.Location = New System.Drawing.Point(124, 33)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(50, 50)
        Me.btn3.TabIndex = 3
        Me.btn3.Tag = "3"
        Me.btn3.UseVisualStyleBackColor = False
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.Color.White
        Me.btn4.Location = New System.Drawing.Point(180, 33)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(50, 50)
        Me.btn4.TabIndex = 4
        Me.btn4.Tag = "4"
        Me.btn4.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.Color.White
        Me.btn5.Location = New System.Drawing.Point(236, 33)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(50, 50)
        Me.btn5.TabIndex = 5
        Me.btn5.Tag = "5"
        Me.btn5.UseVisualStyleBackColor = False
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.Color.White
        Me.btn6.Location = New System.Drawing.Point(292, 33)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(50, 50)
        Me.btn6.TabIndex = 6
        Me.btn6.Tag = "6"
        Me.btn6.UseVisualStyleBackColor = False
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.Color.White
        Me.btn7.Location = New System.Drawing.Point(348, 33)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(50, 50)
        Me.btn7.TabIndex = 7
        Me.btn7.Tag = "7"
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.Color.White
        Me.btn8.Location = New System.Drawing.Point(404, 33)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(50, 50)
        Me.btn8.TabIndex = 8
        Me.btn8.Tag = "8"
        Me.btn8.UseVisualStyleBackColor = False
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.Color.White
        Me.btn9.Location = New System.Drawing.Point(460, 33)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(50, 50)
        Me.btn9.TabIndex = 9
        Me.btn9.Tag = "9"
        Me.btn9.UseVisualStyleBackColor = False
        '
        'btn10
        '
        Me.btn10.BackColor = System.Drawing.Color.White
        Me.btn10.Location = New System.Drawing.Point(516, 33)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(50, 50)
        Me.btn10.TabIndex = 10
        Me.btn10.Tag = "10"
        Me.btn10.UseVisualStyleBackColor = False
        '
        'btn11
        '
        Me.btn11.BackColor = System.Drawing.Color.White
        Me.btn11.Location = New System.Drawing.Point(12, 89)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(50, 50)
        Me.btn11.TabIndex = 11
        Me.btn11.Tag = "11"
        Me.btn11.UseVisualStyleBackColor = False
        '
        'btn12
        '
        Me.btn12.BackColor = System.Drawing.Color.White
        Me.btn12.Location = New System.Drawing.Point(68, 89)
        Me.btn12.Name = "btn12"
        Me.btn12.Size = New System.Drawing.Size(50, 50)
        Me.btn12.TabIndex = 12
        Me.btn12.Tag = "12"
        Me.btn12.UseVisualStyleBackColor = False
        '
        'btn13
        '
        Me.btn13.BackColor = System.Drawing.Color.White
        Me.btn13.Location = New System.Drawing.Point(124, 89)
        Me.btn13.Name = "btn13"
        Me.btn13.Size = New System.Drawing.Size(50, 50)
        Me.btn13.TabIndex = 13
        Me.btn13.Tag = "13"
        Me.btn13.UseVisualStyleBackColor = False
        '
        'btn14
        '
        Me.btn14.BackColor = System.Drawing.Color.White
        Me.btn14.Location = New System.Drawing.Point(180, 89)
        Me.btn14.Name = "btn14"
        Me.btn14.Size = New System.Drawing.Size(50, 50)
        Me.btn14.TabIndex = 14
        Me.btn14.Tag = "14"
        Me.btn14.UseVisualStyleBackColor = False
        '
        'btn15
        '
        Me.btn15.BackColor = System.Drawing.Color.White
        Me.btn15.Location = New System.Drawing.Point(236, 89)
        Me.btn15.Name = "btn15"
        Me.btn15.Size = New System.Drawing.Size(50, 50)
        Me.btn15.TabIndex = 15
        Me.btn15.Tag = "15"
        Me.btn15.UseVisualStyleBackColor = False
        '
        'btn16
        '
        Me.btn16.BackColor = System.Drawing.Color.White
        Me.btn16.Location = New System.Drawing.Point(292, 89)
        Me.btn16.Name = "btn16"
        Me.btn16.Size = New System.Drawing.Size(50, 50)
        Me.btn16.TabIndex = 16
        Me.btn16.Tag = "16"
        Me.btn16.UseVisualStyleBackColor = False
        '
        'btn17
        '
        Me.btn17.BackColor = System.Drawing.Color.White
        Me.btn17.Location = New System.Drawing.Point(348, 89)
        Me.btn17.Name = "btn17"
        Me.btn17.Size = New System.Drawing.Size(50, 50)
        Me.btn17.TabIndex = 17
        Me.btn17.Tag = "17"
        Me.btn17.UseVisualStyleBackColor = False
        '
        'btn18
        '
        Me.btn18.BackColor = System.Drawing.Color.White
        Me.btn18.Location = New System.Drawing.Point(404, 89)
        Me.btn18.Name = "btn18"
        Me.btn18.Size = New System.Drawing.Size(50, 50)
        Me.btn18.TabIndex = 18
        Me.btn18.Tag = "18"
        Me.btn18.UseVisualStyleBackColor = False
        '
        'btn19
        '
        Me.btn19.BackColor = System.Drawing.Color.White
        Me.btn19.Location = New System.Drawing.Point(460, 89)
        Me.btn19.Name = "btn19"
        Me.btn19.Size = New System.Drawing.Size(50, 50)
        Me.btn19.TabIndex = 19
        Me.btn19.Tag = "19"
        Me.btn19.UseVisualStyleBackColor = False
        '
        'btn20
        '
        Me.btn20.BackColor = System.Drawing.Color.White
        Me.btn20.Location = New System.Drawing.Point(516, 89)
        Me.btn20.Name = "btn20"
        Me.btn20.Size = New System.Drawing.Size(50, 50)
        Me.btn20.TabIndex = 20
        Me.btn20.Tag = "20"
        Me.btn20.UseVisualStyleBackColor = False
        '
        'btn21
        '
        Me.btn21.BackColor = System.Drawing.Color.White
        Me.btn21.Location = New System.Drawing.Point(12, 145)
        Me.btn21.Name = "btn21"
        Me.btn21.Size = New System.Drawing.Size(50, 50)
        Me.btn21.TabIndex = 21
        Me.btn21.Tag = "21"
        Me.btn21.UseVisualStyleBackColor = False
        '
        'btn22
        '
        Me.btn22.BackColor = System.Drawing.Color.White
        Me.btn22.Location = New System.Drawing.Point(68, 145)
        Me.btn22.Name = "btn22"
        Me.btn22.Size = New System.Drawing.Size(50, 50)
        Me.btn22.TabIndex = 22
        Me.btn22.Tag = "22"
        Me.btn22.UseVisualStyleBackColor = False
        '
        'btn23
        '
        Me.btn23.BackColor = System.Drawing.Color.White
        Me.btn23.Location = New System.Drawing.Point(124, 145)
        Me.btn23.Name = "btn23"
        Me.btn23.Size = New System.Drawing.Size(50, 50)
        Me.btn23.TabIndex = 23
        Me.btn23.Tag = "23"
        Me.btn23.UseVisualStyleBackColor = False
        '
        'btn24
        '
        Me.btn24.BackColor = System.Drawing.Color.White
        Me.btn24.Location = New System.Drawing.Point(180, 145)
        Me.btn24.Name = "btn24"
        Me.btn24.Size = New System.Drawing.Size(50, 50)
        Me.btn24.TabIndex = 24
        Me.btn24.Tag = "24"
        Me.btn24.UseVisualStyleBackColor = False
        '
        'btn25
        '
        Me.btn25.BackColor = System.Drawing.Color.White
        Me.btn25.Location = New System.Drawing.Point(236, 145)
        Me.btn25.Name = "btn25"
        Me.btn25.Size = New System.Drawing.Size(50, 50)
        Me.btn25.TabIndex = 25
        Me.btn25.Tag = "25"
        Me.btn25.UseVisualStyleBackColor = False
        '
        'btn26
        '
        Me.btn26.BackColor = System.Drawing.Color.White
        Me.btn26.Location = New System.Drawing.Point(292, 145)
        Me.btn26.Name = "btn26"
        Me.btn26.Size = New System.Drawing.Size(50, 50)
        Me.btn26.TabIndex = 26
        Me.btn26.Tag = "26"
        Me.btn26.UseVisualStyleBackColor = False
        '
        'btn27
        '
        Me.btn27.BackColor = System.Drawing.Color.White
        Me.btn27.Location = New System.Drawing.Point(348, 145)
        Me.btn27.Name = "btn27"
        Me.btn27.Size = New System.Drawing.Size(50, 50)
        Me.btn27.TabIndex = 27
        Me.btn27.Tag = "27"
        Me.btn27.UseVisualStyleBackColor = False
        '
        'btn28
        '
        Me.btn28.BackColor = System.Drawing.Color.White
        Me.btn28.Location = New System.Drawing.Point(404, 145)
        Me.btn28.Name = "btn28"
        Me.btn28.Size = New System.Drawing.Size(50, 50)
        Me.btn28.TabIndex = 28
        Me.btn28.Tag = "28"
        Me.btn28.UseVisualStyleBackColor = False
        '
        'btn29
        '
        Me.btn29.BackColor = System.Drawing.Color.White
        Me.btn29.Location = New System.Drawing.Point(460, 145)
        Me.btn29.Name = "btn29"
        Me.btn29.Size = New System.Drawing.Size(50, 50)
        Me.btn29.TabIndex = 29
        Me.btn29.Tag = "29"
        Me.btn29.UseVisualStyleBackColor = False
        '
        'btn30
        '
        Me.btn30.BackColor = System.Drawing.Color.White
        Me.btn30.Location = New System.Drawing.Point(516, 145)
        Me.btn30.Name = "btn30"
        Me.btn30.Size = New System.Drawing.Size(50, 50)
        Me.btn30.TabIndex = 30
        Me.btn30.Tag = "30"
        Me.btn30.UseVisualStyleBackColor = False
        '
        'btn50
        '
        Me.btn50.BackColor = System.Drawing.Color.White
        Me.btn50.Location = New System.Drawing.Point(516, 257)
        Me.btn50.Name = "btn50"
        Me.btn50.Size = New System.Drawing.Size(50, 50)
        Me.btn50.TabIndex = 50
        Me.btn50.Tag = "50"
        Me.btn50.UseVisualStyleBackColor = False
        '
        'btn49
        '
        Me.btn49.BackColor = System.Drawing.Color.White
        Me.btn49.Location = New System.Drawing.Point(460, 257)
        Me.btn49.Name = "btn49"
        Me.btn49.Size = New System.Drawing.Size(50, 50)
        Me.btn49.TabIndex = 49
        Me.btn49.Tag = "49"
        Me.btn49.UseVisualStyleBackColor = False
        '
        'btn48
        '
        Me.btn48.BackColor = System.Drawing.Color.White
        Me.btn48.Location = New System.Drawing.Point(404, 257)
        Me.btn48.Name = "btn48"
        Me.btn48.Size = New System.Drawing.Size(50, 50)
        Me.btn48.TabIndex = 48
        Me.btn48.Tag = "48"
        Me.btn48.UseVisualStyleBackColor = False
        '
        'btn47
        '
        Me.btn47.BackColor = System.Drawing.Color.White
        Me.btn47.Location = New System.Drawing.Point(348, 257)
        Me.btn47.Name = "btn47"
        Me.btn47.Size = New System.Drawing.Size(50, 50)
        Me.btn47.TabIndex = 47
        Me.btn47.Tag = "47"
        Me.btn47.UseVisualStyleBackColor = False
        '
        'btn46
        '
        Me.btn46.BackColor = System.Drawing.Color.White
        Me.btn46.Location = New System.Drawing.Point(292, 257)
        Me.btn46.Name = "btn46"
        Me.btn46.Size = New System.Drawing.Size(50, 50)
        Me.btn46.TabIndex = 46
        Me.btn46.Tag = "46"
        Me.btn46.UseVisualStyleBackColor = False
        '
        'btn45
        '
        Me.btn45.BackColor = System.Drawing.Color.White
        Me.btn45.Location = New System.Drawing.Point(236, 257)
        Me.btn45.Name = "btn45"
        Me.btn45.Size = New System.Drawing.Size(50, 50)
        Me.btn45.TabIndex = 45
        Me.btn45.Tag = "45"
        Me.btn45.UseVisualStyleBackColor = False
        '
        'btn44
        '
        Me.btn44.BackColor = System.Drawing.Color.White
        Me.btn44.Location = New System.Drawing.Point(180, 257)
        Me.btn44.Name = "btn44"
        Me.btn44.Size = New System.Drawing.Size(50, 50)
        Me.btn44.TabIndex = 44
        Me.btn44.Tag = "44"
        Me.btn44.UseVisualStyleBackColor = False
        '
        'btn43
        '
        Me.btn43.BackColor = System.Drawing.Color.White
        Me.btn43.Location = New System.Drawing.Point(124, 257)
        Me.btn43.Name = "btn43"
        Me.btn43.Size = New System.Drawing.Size(50, 50)
        Me.btn43.TabIndex = 43
        Me.btn43.Tag = "43"
        Me.btn43.UseVisualStyleBackColor = False
        '
        'btn42
        '
        Me.btn42.BackColor = System.Drawing.Color.White
        Me.btn42.Location = New System.Drawing.Point(68, 257)
        Me.btn42.Name = "btn42"
        Me.btn42.Size = New System.Drawing.Size(50, 50)
        Me.btn42.TabIndex = 42
        Me.btn42.Tag = "42"
        Me.btn42.UseVisualStyleBackColor = False
        '
        'btn51
        '
        Me.btn51.BackColor = System.Drawing.Color.White
        Me.btn51.Location = New System.Drawing.Point(12, 313)
        Me.btn51.Name = "btn51"
        Me.btn51.Size = New System.Drawing.Size(50, 50)
        Me.btn51.TabIndex = 51
        Me.btn51.Tag = "51"
        Me.btn51.UseVisualStyleBackColor = False
        '
        'btn40
        '
        Me.btn40.BackColor = System.Drawing.Color.White
        Me.btn40.Location = New System.Drawing.Point(516, 201)
        Me.btn40.Name = "btn40"
        Me.btn40.Size = New System.Drawing.Size(50, 50)
        Me.btn40.TabIndex = 40
        Me.btn40.Tag = "40"
        Me.btn40.UseVisualStyleBackColor = False
        '
        'btn39
        '
        Me.btn39.BackColor = System.Drawing.Color.White
        Me.btn39.Location = New System.Drawing.Point(460, 201)
        Me.btn39.Name = "btn39"
        Me.btn39.Size = New System.Drawing.Size(50, 50)
        Me.btn39.TabIndex = 39
        Me.btn39.Tag = "39"
        Me.btn39.UseVisualStyleBackColor = False
        '
        'btn38
        '
        Me.btn38.BackColor = System.Drawing.Color.White
        Me.btn38.Location = New System.Drawing.Point(404, 201)
        Me.btn38.Name = "btn38"
        Me.btn38.Size = New System.Drawing.Size(50, 50)
        Me.btn38.TabIndex = 38
        Me.btn38.Tag = "38"
        Me.btn38.UseVisualStyleBackColor = False
        '
        'btn37
        '
        Me.btn37.BackColor = System.Drawing.Color.White
        Me.btn37.Location = New System.Drawing.Point(348, 201)
        Me.btn37.Name = "btn37"
        Me.btn37.Size = New System.Drawing.Size(50, 50)
        Me.btn37.TabIndex = 37
        Me.btn37.Tag = "37"
        Me.btn37.UseVisualStyleBackColor = False
        '
        'btn36
        '
        Me.btn36.BackColor = System.Drawing.Color.White
        Me.btn36.Location = New System.Drawing.Point(292, 201)
        Me.btn36.Name = "btn36"
        Me.btn36.Size = New System.Drawing.Size(50, 50)
        Me.btn36.TabIndex = 36
        Me.btn36.Tag = "36"
        Me.btn36.UseVisualStyleBackColor = False
        '
        'btn35
        '
        Me.btn35.BackColor = System.Drawing.Color.White
        Me.btn35.Location = New System.Drawing.Point(236, 201)
        Me.btn35.Name = "btn35"
        Me.btn35.Size = New System.Drawing.Size(50, 50)
        Me.btn35.TabIndex = 35
        Me.btn35.Tag = "35"
        Me.btn35.UseVisualStyleBackColor = False
        '
        'btn34
        '
        Me.btn34.BackColor = System.Drawing.Color.White
        Me.btn34.Location = New System.Drawing.Point(180, 201)
        Me.btn34.Name = "btn34"
        Me.btn34.Size = New System.Drawing.Size(50, 50)
        Me.btn34.TabIndex = 34
        Me.btn34.Tag = "34"
        Me.btn34.UseVisualStyleBackColor = False
        '
        'btn33
        '
        Me.btn33.BackColor = System.Drawing.Color.White
        Me.btn33.Location = New System.Drawing.Point(124, 201)
        Me.btn33.Name = "btn33"
        Me.btn33.Size = New System.Drawing.Size(50, 50)
        Me.btn33.TabIndex = 33
        Me.btn33.Tag = "33"
        Me.btn33.UseVisualStyleBackColor = False
        '
        'btn32
        '
        Me.btn32.BackColor = System.Drawing.Color.White
        Me.btn32.Location = New System.Drawing.Point(68, 201)
        Me.btn32.Name = "btn32"
        Me.btn32.Size = New System.Drawing.Size(50, 50)
        Me.btn32.TabIndex = 32
        Me.btn32.Tag = "32"
        Me.btn32.UseVisualStyleBackColor = False
        '
        'btn31
        '
        Me.btn31.BackColor = System.Drawing.Color.White
        Me.btn31.Location = New System.Drawing.Point(12, 201)
        Me.btn31.Name = "btn31"
        Me.btn31.Size = New System.Drawing.Size(50, 50)
        Me.btn31.TabIndex = 31
        Me.btn31.Tag = "31"
        Me.btn31.UseVisualStyleBackColor = False
        '
        'btn97
        '
        Me.btn97.BackColor = System.Drawing.Color.White
        Me.btn97.Location = New System.Drawing.Point(348, 537)
        Me.btn97.Name = "btn97"
        Me.btn97.Size = New System.Drawing.Size(50, 50)
        Me.btn97.TabIndex = 97
        Me.btn97.Tag = "97"
        Me.btn97.UseVisualStyleBackColor = False
        '
        'btn87
        '
        Me.btn87.BackColor = System.Drawing.Color.White
        Me.btn87.Location = New System.Drawing.Point(348, 481)
        Me.btn87.Name = "btn87"
        Me.btn87.Size = New System.Drawing.Size(50, 50)
        Me.btn87.TabIndex = 87
        Me.btn87.Tag = "87"
        Me.btn87.UseVisualStyleBackColor = False
        '
        'btn96
        '
        Me.btn96.BackColor = System.Drawing.Color.White
        Me.btn96.Location = New System.Drawing.Point(292, 537)
        Me.btn96.Name = "btn96"
        Me.btn96.Size = New System.Drawing.Size(50, 50)
        Me.btn96.TabIndex = 96
        Me.btn96.Tag = "96"
        Me.btn96.UseVisualStyleBackColor = False
        '
        'btn95
        '
        Me.btn95.BackColor = System.Drawing.Color.White
        Me.btn95.Location = New System.Drawing.Point(236, 537)
        Me.btn95.Name = "btn95"
        Me.btn95.Size = New System.Drawing.Size(50, 50)
        Me.btn95.TabIndex = 95
        Me.btn95.Tag = "95"
        Me.btn95.UseVisualStyleBackColor = False
        '
        'btn94
        '
        Me.btn94.BackColor = System.Drawing.Color.White
        Me.btn94.Location = New System.Drawing.Point(180, 537)
        Me.btn94.Name = "btn94"
        Me.btn94.Size = New System.Drawing.Size(50, 50)
        Me.btn94.TabIndex = 94
        Me.btn94.Tag = "94"
        Me.btn94.UseVisualStyleBackColor = False
        '
        'btn65
        '
        Me.btn65.BackColor = System.Drawing.Color.White
        Me.btn65.Location = New System.Drawing.Point(236, 369)
        Me.btn65.Name = "btn65"
        Me.btn65.Size = New System.Drawing.Size(50, 50)
        Me.btn65.TabIndex = 65
        Me.btn65.Tag = "65"
        Me.btn65.UseVisualStyleBackColor = False
        '
        'btn64
        '
        Me.btn64.BackColor = System.Drawing.Color.White
        Me.btn64.Location = New System.Drawing.Point(180, 369)
        Me.btn64.Name = "btn64"
        Me.btn64.Size = New System.Drawing.Size(50, 50)
        Me.btn64.TabIndex = 64
        Me.btn64.Tag = "64"
        Me.btn64.UseVisualStyleBackColor = False
        '
        'btn63
        '
        Me.btn63.BackColor = System.Drawing.Color.White
        Me.btn63.Location = New System.Drawing.Point(124, 369)
        Me.btn63.Name = "btn63"
        Me.btn63.Size = New System.Drawing.Size(50, 50)
        Me.btn63.TabIndex = 63
        Me.btn63.Tag = "63"
        Me.btn63.UseVisualStyleBackColor = False
        '
        'btn92
        '
        Me.btn92.BackColor = System.Drawing.Color.White
        Me.btn92.Location = New System.Drawing.Point(68, 537)
        Me.btn92.Name = "btn92"
        Me.btn92.Size = New System.Drawing.Size(50, 50)
        Me.btn92.TabIndex = 92
        Me.btn92.Tag = "92"
        Me.btn92.UseVisualStyleBackColor = False
        '
        'btn61
        '
        Me.btn61.BackColor = System.Drawing.Color.White
        Me.btn61.Location = New System.Drawing.Point(12, 369)
        Me.btn61.Name = "btn61"
        Me.btn61.Size = New System.Drawing.Size(50, 50)
        Me.btn61.TabIndex = 61
        Me.btn61.Tag = "61"
        Me.btn61.UseVisualStyleBackColor = False
        '
        'btn90
        '
        Me.btn90.BackColor = System.Drawing.Color.White
        Me.btn90.Location = New System.Drawing.Point(516, 481)
        Me.btn90.Name = "btn90"
        Me.btn90.Size = New System.Drawing.Size(50, 50)
        Me.btn90.TabIndex = 90
        Me.btn90.Tag = "90"
        Me.btn90.UseVisualStyleBackColor = False
        '
        'btn99
        '
        Me.btn99.BackColor = System.Drawing.Color.White
        Me.btn99.Location = New System.Drawing.Point(460, 537)
        Me.btn99.Name = "btn99"
        Me.btn99.Size = New System.Drawing.Size(50, 50)
        Me.btn99.TabIndex = 99
        Me.btn99.Tag = "99"
        Me.btn99.UseVisualStyleBackColor = False
        '
        'btn89
        '
        Me.btn89.BackColor = System.Drawing.Color.White
        Me.btn89.Location = New System.Drawing.Point(460, 481)
        Me.btn89.Name = "btn89"
        Me.btn89.Size = New System.Drawing.Size(50, 50)
        Me.btn89.TabIndex = 89
        Me.btn89.Tag = "89"
        Me.btn89.UseVisualStyleBackColor = False
        '
        'btn98
        '
        Me.btn98.BackColor = System.Drawing.Color.White
        Me.btn98.Location = New System.Drawing.Point(404, 537)
        Me.btn98.Name = "btn98"
        Me.btn98.Size = New System.Drawing.Size(50, 50)
        Me.btn98.TabIndex = 98
        Me.btn98.Tag = "98"
        Me.btn98.UseVisualStyleBackColor = False
        '
        'btn88
        '
        Me.btn88.BackColor = System.Drawing.Color.White
        Me.btn88.Location = New System.Drawing.Point(404, 481)
        Me.btn88.Name = "btn88"
        Me.btn88.Size = New System.Drawing.Size(50, 50)
        Me.btn88.TabIndex = 88
        Me.btn88.Tag = "88"
        Me.btn88.UseVisualStyleBackColor = False
        '
        'btn75
        '
        Me.btn75.BackColor = System.Drawing.Color.White
        Me.btn75.Location = New System.Drawing.Point(236, 425)
        Me.btn75.Name = "btn75"
        Me.btn75.Size = New System.Drawing.Size(50, 50)
        Me.btn75.TabIndex = 75
        Me.btn75.Tag = "75"
        Me.btn75.UseVisualStyleBackColor = False
        '
        'btn54
        '
        Me.btn54.BackColor = System.Drawing.Color.White
        Me.btn54.Location = New System.Drawing.Point(180, 313)
        Me.btn54.Name = "btn54"
        Me.btn54.Size = New System.Drawing.Size(50, 50)
        Me.btn54.TabIndex = 54
        Me.btn54.Tag = "54"
        Me.btn54.UseVisualStyleBackColor = False
        '
        'btn73
        '
        Me.btn73.BackColor = System.Drawing.Color.White
        Me.btn73.Location = New System.Drawing.Point(124, 425)
        Me.btn73.Name = "btn73"
        Me.btn73.Size = New System.Drawing.Size(50, 50)
        Me.btn73.TabIndex = 73
        Me.btn73.Tag = "73"
        Me.btn73.UseVisualStyleBackColor = False
        '
        'btn82
        '
        Me.btn82.BackColor = System.Drawing.Color.White
        Me.btn82.Location = New System.Drawing.Point(68, 481)
        Me.btn82.Name = "btn82"
        Me.btn82.Size = New System.Drawing.Size(50, 50)
        Me.btn82.TabIndex = 82
        Me.btn82.Tag = "82"
        Me.btn82.UseVisualStyleBackColor = False
        '
        'btn71
        '
        Me.btn71.BackColor = System.Drawing.Color.White
        Me.btn71.Location = New System.Drawing.Point(12, 425)
        Me.btn71.Name = "btn71"
        Me.btn71.Size = New System.Drawing.Size(50, 50)
        Me.btn71.TabIndex = 71
        Me.btn71.Tag = "71"
        Me.btn71.UseVisualStyleBackColor = False
        '
        'btn100
        '
        Me.btn100.BackColor = System.Drawing.Color.White
        Me.btn100.Location = New System.Drawing.Point(516, 537)
        Me.btn100.Name = "btn100"
        Me.btn100.Size = New System.Drawing.Size(50, 50)
        Me.btn100.TabIndex = 100
        Me.btn100.Tag = "100"
        Me.btn100.UseVisualStyleBackColor = False
        '
        'btn59
        '
        Me.btn59.BackColor = System.Drawing.Color.White
        Me.btn59.Location = New System.Drawing.Point(460, 313)
        Me.btn59.Name = "btn59"
        Me.btn59.Size = New System.Drawing.Size(50, 50)
        Me.btn59.TabIndex = 59
        Me.btn59.Tag = "59"
        Me.btn59.UseVisualStyleBackColor = False
        '
        'btn60
        '
        Me.btn60.BackColor = System.Drawing.Color.White
        Me.btn60.Location = New System.Drawing.Point(516, 313)
        Me.btn60.Name = "btn60"
        Me.btn60.Size = New System.Drawing.Size(50, 50)
        Me.btn60.TabIndex = 60
        Me.btn60.Tag = "60"
        Me.btn60.UseVisualStyleBackColor = False
        '
        'btn67
        '
        Me.btn67.BackColor = System.Drawing.Color.White
        Me.btn67.Location = New System.Drawing.Point(348, 369)
        Me.btn67.Name = "btn67"
        Me.btn67.Size = New System.Drawing.Size(50, 50)
        Me.btn67.TabIndex = 67
        Me.btn67.Tag = "67"
        Me.btn67.UseVisualStyleBackColor = False
        '
        'btn56
        '
        Me.btn56.BackColor = System.Drawing.Color.White
        Me.btn56.Location = New System.Drawing.Point(292, 313)
        Me.btn56.Name = "btn56"
        Me.btn56.Size = New System.Drawing.Size(50, 50)
        Me.btn56.TabIndex = 56
        Me.btn56.Tag = "56"
        Me.btn56.UseVisualStyleBackColor = False
        '
        'btn55
        '
        Me.btn55.BackColor = System.Drawing.Color.White
        Me.btn55.Location = New System.Drawing.Point(236, 313)
        Me.btn55.Name = "btn55"
        Me.btn55.Size = New System.Drawing.Size(50, 50)
        Me.btn55.TabIndex = 55
        Me.btn55.Tag = "55"
        Me.btn55.UseVisualStyleBackColor = False
        '
        'btn84
        '
        Me.btn84.BackColor = System.Drawing.Color.White
        Me.btn84.Location = New System.Drawing.Point(180, 481)
        Me.btn84.Name = "btn84"
        Me.btn84.Size = New System.Drawing.Size(50, 50)
        Me.btn84.TabIndex = 84
        Me.btn84.Tag = "84"
        Me.btn84.UseVisualStyleBackColor = False
        '
        'btn53
        '
        Me.btn53.BackColor = System.Drawing.Color.White
        Me.btn53.Location = New System.Drawing.Point(124, 313)
        Me.btn53.Name = "btn53"
        Me.btn53.Size = New System.Drawing.Size(50, 50)
        Me.btn53.TabIndex = 53
        Me.btn53.Tag = "53"
        Me.btn53.UseVisualStyleBackColor = False
        '
        'btn72
        '
        Me.btn72.BackColor = System.Drawing.Color.White
        Me.btn72.Location = New System.Drawing.Point(68, 425)
        Me.btn72.Name = "btn72"
        Me.btn72.Size = New System.Drawing.Size(50, 50)
        Me.btn72.TabIndex = 72
        Me.btn72.Tag = "72"
        Me.btn72.UseVisualStyleBackColor = False
        '
        'btn81
        '
        Me.btn81.BackColor = System.Drawing.Color.White
        Me.btn81.Location = New System.Drawing.Point(12, 481)
        Me.btn81.Name = "btn81"
        Me.btn81.Size = New System.Drawing.Size(50, 50)
        Me.btn81.TabIndex = 81
        Me.btn81.Tag = "81"
        Me.btn81.UseVisualStyleBackColor = False
        '
        'btn70
        '
        Me.btn70.BackColor = System.Drawing.Color.White
        Me.btn70.Location = New System.Drawing.Point(516, 369)
        Me.btn70.Name = "btn70"
        Me.btn70.Size = New System.Drawing.Size(50, 50)
        Me.btn70.TabIndex = 70
        Me.btn70.Tag = "70"
        Me.btn70.UseVisualStyleBackColor = False
        '
        'btn69
        '
        Me.btn69.BackColor = System.Drawing.Color.White
        Me.btn69.Location = New System.Drawing.Point(460, 369)
        Me.btn69.Name = "btn69"
        Me.btn69.Size = New System.Drawing.Size(50, 50)
        Me.btn69.TabIndex = 69
        Me.btn69.Tag = "69"
        Me.btn69.UseVisualStyleBackColor = False
        '
        'btn78
        '
        Me.btn78.BackColor = System.Drawing.Color.White
        Me.btn78.Location = New System.Drawing.Point(404, 425)
        Me.btn78.Name = "btn78"
        Me.btn78.Size = New System.Drawing.Size(50, 50)
        Me.btn78.TabIndex = 78
        Me.btn78.Tag = "78"
        Me.btn78.UseVisualStyleBackColor = False
        '
        'btn77
        '
        Me.btn77.BackColor = System.Drawing.Color.White
        Me.btn77.Location = New System.Drawing.Point(348, 425)
        Me.btn77.Name = "btn77"
        Me.btn77.Size = New System.Drawing.Size(50, 50)
        Me.btn77.TabIndex = 77
        Me.btn77.Tag = "77"
        Me.btn77.UseVisualStyleBackColor = False
        '
        'btn66
        '
        Me.btn66.BackColor = System.Drawing.Color.White
        Me.btn66.Location = New System.Drawing.Point(292, 369)
        Me.btn66.Name = "btn66"
        Me.btn66.Size = New System.Drawing.Size(50, 50)
        Me.btn66.TabIndex = 66
        Me.btn66.Tag = "66"
        Me.btn66.UseVisualStyleBackColor = False
        '
        'btn86
        '
        Me.btn86.BackColor = System.Drawing.Color.White
        Me.btn86.Location = New System.Drawing.Point(292, 481)
        Me.btn86.Name = "btn86"
        Me.btn86.Size = New System.Drawing.Size(50, 50)
        Me.btn86.TabIndex = 86
        Me.btn86.Tag = "86"
        Me.btn86.UseVisualStyleBackColor = False
        '
        'btn74
        '
        Me.btn74.BackColor = System.Drawing.Color.White
        Me.btn74.Location = New System.Drawing.Point(180, 425)
        Me.btn74.Name = "btn74"
        Me.btn74.Size = New System.Drawing.Size(50, 50)
        Me.btn74.TabIndex = 74
        Me.btn74.Tag = "74"
        Me.btn74.UseVisualStyleBackColor = False
        '
        'btn83
        '
        Me.btn83.BackColor = System.Drawing.Color.White
        Me.btn83.Location = New System.Drawing.Point(124, 481)
        Me.btn83.Name = "btn83"
        Me.btn83.Size = New System.Drawing.Size(50, 50)
        Me.btn83.TabIndex = 83
        Me.btn83.Tag = "83"
        Me.btn83.UseVisualStyleBackColor = False
        '
        'btn62
        '
        Me.btn62.BackColor = System.Drawing.Color.White
        Me.btn62.Location = New System.Drawing.Point(68, 369)
        Me.btn62.Name = "btn62"
        Me.btn62.Size = New System.Drawing.Size(50, 50)
        Me.btn62.TabIndex = 62
        Me.btn62.Tag = "62"
        Me.btn62.UseVisualStyleBackColor = False
        '
        'btn41
        '
        Me.btn41.BackColor = System.Drawing.Color.White
        Me.btn41.Location = New System.Drawing.Point(12, 257)
        Me.btn41.Name = "btn41"
        Me.btn41.Size = New System.Drawing.Size(50, 50)
        Me.btn41.TabIndex = 41
        Me.btn41.Tag = "41"
        Me.btn41.UseVisualStyleBackColor = False
        '
        'btn80
        '
        Me.btn80.BackColor = System.Drawing.Color.White
        Me.btn80.Location = New System.Drawing.Point(516, 425)
        Me.btn80.Name = "btn80"
        Me.btn80.Size = New System.Drawing.Size(50, 50)
        Me.btn80.TabIndex = 80
        Me.btn80.Tag = "80"
        Me.btn80.UseVisualStyleBackColor = False
        '
        'btn79
        '
        Me.btn79.BackColor = System.Drawing.Color.White
        Me.btn79.Location = New System.Drawing.Point(460, 425)
        Me.btn79.Name = "btn79"
        Me.btn79.Size = New System.Drawing.Size(50, 50)
        Me.btn79.TabIndex = 79
        Me.btn79.Tag = "79"
        Me.btn79.UseVisualStyleBackColor = False
        '
        'btn68
        '
        Me.btn68.BackColor = System.Drawing.Color.White
        Me.btn68.Location = New System.Drawing.Point(404, 369)
        Me.btn68.Name = "btn68"
        Me.btn68.Size = New System.Drawing.Size(50, 50)
        Me.btn68.TabIndex = 68
        Me.btn68.Tag = "68"
        Me.btn68.UseVisualStyleBackColor = False
        '
        'btn58
        '
        Me.btn58.BackColor = System.Drawing.Color.White
        Me.btn58.Location = New System.Drawing.Point(404, 313)
        Me.btn58.Name = "btn58"
        Me.btn58.Size = New System.Drawing.Size(50, 50)
        Me.btn58.TabIndex = 58
        Me.btn58.Tag = "58"
        Me.btn58.UseVisualStyleBackColor = False
        '
        'btn57
        '
        Me.btn57.BackColor = System.Drawing.Color.White
        Me.btn57.Location = New System.Drawing.Point(348, 313)
        Me.btn57.Name = "btn57"
        Me.btn57.Size = New System.Drawing.Size(50, 50)
        Me.btn57.TabIndex = 57
        Me.btn57.Tag = "57"
        Me.btn57.UseVisualStyleBackColor = False
        '
        'btn76
        '
        Me.btn76.BackColor = System.Drawing.Color.White
        Me.btn76.Location = New System.Drawing.Point(292, 425)
        Me.btn76.Name = "btn76"
        Me.btn76.Size = New System.Drawing.Size(50, 50)
        Me.btn76.TabIndex = 76
        Me.btn76.Tag = "76"
        Me.btn76.UseVisualStyleBackColor = False
        '
        'btn85
        '
        Me.btn85.BackColor = System.Drawing.Color.White
        Me.btn85.Location = New System.Drawing.Point(236, 481)
        Me.btn85.Name = "btn85"
        Me.btn85.Size = New System.Drawing.Size(50, 50)
        Me.btn85.TabIndex = 85
        Me.btn85.Tag = "85"
        Me.btn85.UseVisualStyleBackColor = False
        '
        'btn93
        '
        Me.btn93.BackColor = System.Drawing.Color.White
        Me.btn93.Location = New System.Drawing.Point(124, 537)
        Me.btn93.Name = "btn93"
        Me.btn93.Size = New System.Drawing.Size(50, 50)
        Me.btn93.TabIndex = 93
        Me.btn93.Tag = "93"
        Me.btn93.UseVisualStyleBackColor = False
        '
        'btn52
        '
        Me.btn52.BackColor = System.Drawing.Color.White
        Me.btn52.Location = New System.Drawing.Point(68, 313)
        Me.btn52.Name = "btn52"
        Me.btn52.Size = New System.Drawing.Size(50, 50)
        Me.btn52.TabIndex = 52
        Me.btn52.Tag = "52"
        Me.btn52.UseVisualStyleBackColor = False
        '
        'btn91
        '
        Me.btn91.BackColor = System.Drawing.Color.White
        Me.btn91.Location = New System.Drawing.Point(12, 537)
        Me.btn91.Name = "btn91"
        Me.btn91.Size = New System.Drawing.Size(50, 50)
        Me.btn91.TabIndex = 91
        Me.btn91.Tag = "91"
        Me.btn91.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(578, 595)
        Me.Controls.Add(Me.btn97)
        Me.Controls.Add(Me.btn87)
        Me.Controls.Add(Me.btn96)
        Me.Controls.Add(Me.btn95)
        Me.Controls.Add(Me.btn94)
        Me.Controls.Add(Me.btn65)
        Me.Controls.Add(Me.btn64)
        Me.Controls.Add(Me.btn63)
        Me.Controls.Add(Me.btn92)
        Me.Controls.Add(Me.btn61)
        Me.Controls.Add(Me.btn90)
        Me.Controls.Add(Me.btn99)
        Me.Controls.Add(Me.btn89)
        Me.Controls.Add(Me.btn98)
        Me.Controls.Add(Me.btn88)
        Me.Controls.Add(Me.btn75)
        Me.Controls.Add(Me.btn54)
        Me.Controls.Add(Me.btn73)
        Me.Controls.Add(Me.btn82)
        Me.Controls.Add(Me.btn71)
        Me.Controls.Add(Me.btn100)
        Me.Controls.Add(Me.btn59)
        Me.Controls.Add(Me.btn60)
        Me.Controls.Add(Me.btn67)
        Me.Controls.Add(Me.btn56)
        Me.Controls.Add(Me.btn55)
        Me.Controls.Add(Me.btn84)
        Me.Controls.Add(Me.btn53)
        Me.Controls.Add(Me.btn72)
        Me.Controls.Add(Me.btn81)
        Me.Controls.Add(Me.btn70)
        Me.Controls.Add(Me.btn69)
        Me.Controls.Add(Me.btn78)
        Me.Controls.Add(Me.btn77)
        Me.Controls.Add(Me.btn66)
        Me.Controls.Add(Me.btn86)
        Me.Controls.Add(Me.btn74)
        Me.Controls.Add(Me.btn83)
        Me.Controls.Add(Me.btn62)
        Me.Controls.Add(Me.btn41)
        Me.Controls.Add(Me.btn80)
        Me.Controls.Add(Me.btn79)
        Me.Controls.Add(Me.btn68)
        Me.Controls.Add(Me.btn58)
        Me.Controls.Add(Me.btn57)
        Me.Controls.Add(Me.btn76)
        Me.Controls.Add(Me.btn85)
        Me.Controls.Add(Me.btn93)
        Me.Controls.Add(Me.btn52)
        Me.Controls.Add(Me.btn91)
        Me.Controls.Add(Me.btn50)
        Me.Controls.Add(Me.btn49)
        Me.Controls.Add(Me.btn48)
        Me.Controls.Add(Me.btn47)
        Me.Controls.Add(Me.btn46)
        Me.Controls.Add(Me.btn45)
        Me.Controls.Add(Me.btn44)
        Me.Controls.Add(Me.btn43)
        Me.Controls.Add(Me.btn42)
        Me.Controls.Add(Me.btn51)
        Me.Controls.Add(Me.btn40)
        Me.Controls.Add(Me.btn39)
        Me.Controls.Add(Me.btn38)
        Me.Controls.Add(Me.btn37)
        Me.Controls.Add(Me.btn36)
        Me.Controls.Add(Me.btn35)
        Me.Controls.Add(Me.btn34)
        Me.Controls.Add(Me.btn33)
        Me.Controls.Add(Me.btn32)
        Me.Controls.Add(Me.btn31)
        Me.Controls.Add(Me.btn30)
        Me.Controls.Add(Me.btn29)
        Me.Controls.Add(Me.btn28)
        Me.Controls.Add(Me.btn27)
        Me.Controls.Add(Me.btn26)
        Me.Controls.Add(Me.btn25)
        Me.Controls.Add(Me.btn24)
        Me.Controls.Add(Me.btn23)
        Me.Controls.Add(Me.btn22)
        Me.Controls.Add(Me.btn21)
        Me.Controls.Add(Me.btn20)
        Me.Controls.Add(Me.btn19)
        Me.Controls.Add(Me.btn18)
        Me.Controls.Add(Me.btn17)
        Me.Controls.Add(Me.btn16)
        Me.Controls.Add(Me.btn15)
        Me.Controls.Add(Me.btn14)
        Me.Controls.Add(Me.btn13)
        Me.Controls.Add(Me.btn12)
        Me.Controls.Add(Me.btn11)
        Me.Controls.Add(Me.btn10)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Lights Out!"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstructionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn10 As System.Windows.Forms.Button
    Friend WithEvents btn11 As System.Windows.Forms.Button
    Friend WithEvents btn12 As System.Windows.Forms.Button
    Friend WithEvents btn13 As System.Windows.Forms.Button
    Friend WithEvents btn14 As System.Windows.Forms.Button
    Friend WithEvents btn15 As System.Windows.Forms.Button
    Friend WithEvents btn16 As System.Windows.Forms.Button
    Friend WithEvents btn17 As System.Windows.Forms.Button
    Friend WithEvents btn18 As System.Windows.Forms.Button
    Friend WithEvents btn19 As System.Windows.Forms.Button
    Friend WithEvents btn20 As System.Windows.Forms.Button
    Friend WithEvents btn21 As System.Windows.Forms.Button
    Friend WithEvents btn22 As System.Windows.Forms.Button
    Friend WithEvents btn23 As System.Windows.Forms.Button
    Friend WithEvents btn24 As System.Windows.Forms.Button
    Friend WithEvents btn25 As System.Windows.Forms.Button
    Friend WithEvents btn26 As System.Windows.Forms.Button
    Friend WithEvents btn27 As System.Windows.Forms.Button
    Friend WithEvents btn28 As System.Windows.Forms.Button
    Friend WithEvents btn29 As System.Windows.Forms.Button
    Friend WithEvents btn30 As System.Windows.Forms.Button
    Friend WithEvents btn50 As System.Windows.Forms.Button
    Friend WithEvents btn49 As System.Windows.Forms.Button
    Friend WithEvents btn48 As System.Windows.Forms.Button
    Friend WithEvents btn47 As System.Windows.Forms.Button
    Friend WithEvents btn46 As System.Windows.Forms.Button
    Friend WithEvents btn45 As System.Windows.Forms.Button
    Friend WithEvents btn44 As System.Windows.Forms.Button
    Friend WithEvents btn43 As System.Windows.Forms.Button
    Friend WithEvents btn42 As System.Windows.Forms.Button
    Friend WithEvents btn51 As System.Windows.Forms.Button
    Friend WithEvents btn40 As System.Windows.Forms.Button
    Friend WithEvents btn39 As System.Windows.Forms.Button
    Friend WithEvents btn38 As System.Windows.Forms.Button
    Friend WithEvents btn37 As System.Windows.Forms.Button
    Friend WithEvents btn36 As System.Windows.Forms.Button
    Friend WithEvents btn35 As System.Windows.Forms.Button
    Friend WithEvents btn34 As System.Windows.Forms.Button
    Friend WithEvents btn33 As System.Windows.Forms.Button
    Friend WithEvents btn32 As System.Windows.Forms.Button
    Friend WithEvents btn31 As System.Windows.Forms.Button
    Friend WithEvents btn97 As System.Windows.Forms.Button
    Friend WithEvents btn87 As System.Windows.Forms.Button
    Friend WithEvents btn96 As System.Windows.Forms.Button
    Friend WithEvents btn95 As System.Windows.Forms.Button
    Friend WithEvents btn94 As System.Windows.Forms.Button
    Friend WithEvents btn65 As System.Windows.Forms.Button
    Friend WithEvents btn64 As System.Windows.Forms.Button
    Friend WithEvents btn63 As System.Windows.Forms.Button
    Friend WithEvents btn92 As System.Windows.Forms.Button
    Friend WithEvents btn61 As System.Windows.Forms.Button
    Friend WithEvents btn90 As System.Windows.Forms.Button
    Friend WithEvents btn99 As System.Windows.Forms.Button
    Friend WithEvents btn89 As System.Windows.Forms.Button
    Friend WithEvents btn98 As System.Windows.Forms.Button
    Friend WithEvents btn88 As System.Windows.Forms.Button
    Friend WithEvents btn75 As System.Windows.Forms.Button
    Friend WithEvents btn54 As System.Windows.Forms.Button
    Friend WithEvents btn73 As System.Windows.Forms.Button
    Friend WithEvents btn82 As System.Windows.Forms.Button
    Friend WithEvents btn71 As System.Windows.Forms.Button
    Friend WithEvents btn100 As System.Windows.Forms.Button
    Friend WithEvents btn59 As System.Windows.Forms.Button
    Friend WithEvents btn60 As System.Windows.Forms.Button
    Friend WithEvents btn67 As System.Windows.Forms.Button
    Friend WithEvents btn56 As System.Windows.Forms.Button
    Friend WithEvents btn55 As System.Windows.Forms.Button
    Friend WithEvents btn84 As System.Windows.Forms.Button
    Friend WithEvents btn53 As System.Windows.Forms.Button
    Friend WithEvents btn72 As System.Windows.Forms.Button
    Friend WithEvents btn81 As System.Windows.Forms.Button
    Friend WithEvents btn70 As System.Windows.Forms.Button
    Friend WithEvents btn69 As System.Windows.Forms.Button
    Friend WithEvents btn78 As System.Windows.Forms.Button
    Friend WithEvents btn77 As System.Windows.Forms.Button
    Friend WithEvents btn66 As System.Windows.Forms.Button
    Friend WithEvents btn86 As System.Windows.Forms.Button
    Friend WithEvents btn74 As System.Windows.Forms.Button
    Friend WithEvents btn83 As System.Windows.Forms.Button
    Friend WithEvents btn62 As System.Windows.Forms.Button
    Friend WithEvents btn41 As System.Windows.Forms.Button
    Friend WithEvents btn80 As System.Windows.Forms.Button
    Friend WithEvents btn79 As System.Windows.Forms.Button
    Friend WithEvents btn68 As System.Windows.Forms.Button
    Friend WithEvents btn58 As System.Windows.Forms.Button
    Friend WithEvents btn57 As System.Windows.Forms.Button
    Friend WithEvents btn76 As System.Windows.Forms.Button
    Friend WithEvents btn85 As System.Windows.Forms.Button
    Friend WithEvents btn93 As System.Windows.Forms.Button
    Friend WithEvents btn52 As System.Windows.Forms.Button
    Friend WithEvents btn91 As System.Windows.Forms.Button

End Class
