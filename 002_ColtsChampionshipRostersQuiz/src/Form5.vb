'imports statements allow the program to use functions outside the solution, such as a class file.
Imports System.Threading
Imports System.IO
Public Class Form5

    ''' <summary>
    ''' score counts the names matched through correctplayer. Only the two reset handlers set it
    ''' back to 0, so Give Up and the clock reaching zero leave the earned score on screen.
    ''' </summary>
    Dim score As Integer = 0    '   declares score
    ''' <summary>
    ''' seconds is the countdown shared by Start, the tick handler and both resets. Start arms the
    ''' timer only while it is above zero, so once it reaches 0 the quiz stays stopped until a reset
    ''' sets it back to 300.
    ''' </summary>
    Dim seconds As Double = 300 '   5 minutes  
    ''' <summary>
    ''' Each constant is both the text written into its answer box and, upper-cased, the full name
    ''' that the entry box is compared with.
    ''' </summary>
    Const QB As String = "Johnny Unitas"     '   declares the answer textboxes as constants
    Const FB As String = "Jerry Hill"
    Const HB1 As String = "Norm Bulaich"
    Const WR As String = "Eddie Hinton"
    Const WR2 As String = "Roy Jefferson"
    Const TE As String = "John Mackey"
    Const LT As String = "Bob Vogel"
    Const LG As String = "Glenn Ressler"
    Const C As String = "Bill Curry"
    Const RG As String = "John Williams"
    Const RT As String = "Dan Sullivan"
    Const DE1 As String = "Bubba Smith"
    Const DT1 As String = "Billy Ray Smith"
    Const DT2 As String = "Fred Miller"
    Const DE2 As String = "Roy Hilton"
    Const OLB1 As String = "Bob Grant"
    Const MLB As String = "Mike Curtis"
    Const OLB2 As String = "Ted Hendricks"
    Const CB1 As String = "Charlie Stukes"
    Const S1 As String = "Jerry Logan"
    Const S2 As String = "Rick Volk"
    Const CB2 As String = "Tommy Maxwell"

    ''' <summary>
    ''' Start does not reset anything. If seconds is already 0, pressing it only moves the cursor.
    ''' If every box was filled and the timer stopped with time left, pressing it turns the timer
    ''' back on and the count resumes from the stored value.
    ''' </summary>
    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        txtEnterName.Focus()
        If seconds > 0 Then Timer1.Enabled = True

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Answers revealed here keep their default colours, so only names the player typed show as
    ''' blue. The score and timer are left alone, and because every box is now filled, the next
    ''' tick's all-filled check switches the timer off and no later entry can pass the empty-box
    ''' test.
    ''' </summary>
    Private Sub btnGiveUp_Click(sender As Object, e As EventArgs) Handles btnGiveUp.Click
        txtQB.Text = QB     '   displays the answer when give up is clicked
        txtFB.Text = FB
        txtHB1.Text = HB1
        txtWR.Text = WR
        txtWR2.Text = WR2
        txtTE.Text = TE
        txtLT.Text = LT
        txtLG.Text = LG
        txtC.Text = C
        txtRG.Text = RG
        txtRT.Text = RT
        txtDE1.Text = DE1
        txtDT1.Text = DT1
        txtDT2.Text = DT2
        txtDE2.Text = DE2
        txtOLB1.Text = OLB1
        txtMLB.Text = MLB
        txtOLB2.Text = OLB2
        txtCB1.Text = CB1
        txtS1.Text = S1
        txtS2.Text = S2
        txtCB2.Text = CB2
    End Sub

    ''' <summary>
    ''' Going back to the main menu also performs the same reset as Start Over, so returning to this
    ''' form shows a fresh board.
    ''' </summary>
    Private Sub MenuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MenuToolStripMenuItem1.Click
        Form1.Show()        '   shows main menu when menu is clicked
        Me.Hide()           '   hides the screen  
        '   variables set the same as if a new game was started
        Timer1.Enabled = False
        seconds = 300
        score = 0
        lblTimer.Text = "5:00"
        lblScore.Text = "0"
        ' In VB, = treats Nothing and "" as equal, so once these boxes are set to Nothing the
        ' TextChanged checks see them as open again.
        txtQB.Text = Nothing
        txtFB.Text = Nothing
        txtHB1.Text = Nothing
        txtWR.Text = Nothing
        txtWR2.Text = Nothing
        txtTE.Text = Nothing
        txtLT.Text = Nothing
        txtLG.Text = Nothing
        txtC.Text = Nothing
        txtRG.Text = Nothing
        txtRT.Text = Nothing
        txtDE1.Text = Nothing
        txtDT1.Text = Nothing
        txtDT2.Text = Nothing
        txtDE2.Text = Nothing
        txtOLB1.Text = Nothing
        txtMLB.Text = Nothing
        txtOLB2.Text = Nothing
        txtCB1.Text = Nothing
        txtS1.Text = Nothing
        txtS2.Text = Nothing
        txtCB2.Text = Nothing
        ' Named players' boxes go back to the designer's colours.
        For Each box As Control In Controls
            ' In a single-line If, the statement after the colon also falls under Then, so only
            ' TextBoxes get both changes. That includes txtEnterName, and the loop reaches only
            ' controls placed directly on the form.
            If TypeOf box Is TextBox Then box.ResetBackColor() : box.ForeColor = Color.Black
        Next
        txtEnterName.Text = Nothing
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Application.Exit closes every open form, including the main menu, which is only hidden.
        Application.Exit()      '   ends whole program
    End Sub

    ''' <summary>
    ''' This runs on every keystroke, so a name scores the moment its last letter is typed, with no
    ''' Enter needed. The whole entry must equal either the full name or the listed surname, and
    ''' case is ignored by upper-casing both sides, so "unitas" and "JOHNNY UNITAS" both fill the QB
    ''' box.
    ''' </summary>
    Private Sub txtEnterName_TextChanged(sender As Object, e As EventArgs) Handles txtEnterName.TextChanged
        ' A name scores only while the clock runs and only into its own empty box, so a name
        ' typed before Start, again, after Give Up or after the time is up scores nothing.
        If Timer1.Enabled = False Then Exit Sub

        ' The blocks are checked in order. Once one matches, correctplayer empties the entry, so
        ' every later block compares against empty text, which equals no name. One entry therefore
        ' fills at most one box and scores at most one point.
        If (txtEnterName.Text.ToUpper = QB.ToUpper Or txtEnterName.Text.ToUpper = "Unitas".ToUpper) And txtQB.Text = Nothing Then  '   if true then go
            txtQB.Text = QB                                                             '   show answer in textbox
            Call correctplayer()                                                        '   call the correctplayer function
            txtQB.BackColor = Color.Blue                                                '   change background color
            txtQB.ForeColor = Color.White                                              '   change font color
        End If
        If (txtEnterName.Text.ToUpper = FB.ToUpper Or txtEnterName.Text.ToUpper = "Hill".ToUpper) And txtFB.Text = Nothing Then
            txtFB.Text = FB
            Call correctplayer()
            txtFB.BackColor = Color.Blue
            txtFB.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = HB1.ToUpper Or txtEnterName.Text.ToUpper = "Bulaich".ToUpper) And txtHB1.Text = Nothing Then
            txtHB1.Text = HB1
            Call correctplayer()
            txtHB1.BackColor = Color.Blue
            txtHB1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = WR.ToUpper Or txtEnterName.Text.ToUpper = "Hinton".ToUpper) And txtWR.Text = Nothing Then
            txtWR.Text = WR
            Call correctplayer()
            txtWR.BackColor = Color.Blue
            txtWR.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = WR2.ToUpper Or txtEnterName.Text.ToUpper = "Jefferson".ToUpper) And txtWR2.Text = Nothing Then
            txtWR2.Text = WR2
            Call correctplayer()
            txtWR2.BackColor = Color.Blue
            txtWR2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = TE.ToUpper Or txtEnterName.Text.ToUpper = "Mackey".ToUpper) And txtTE.Text = Nothing Then
            txtTE.Text = TE
            Call correctplayer()
            txtTE.BackColor = Color.Blue
            txtTE.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = LT.ToUpper Or txtEnterName.Text.ToUpper = "Vogel".ToUpper) And txtLT.Text = Nothing Then
            txtLT.Text = LT
            Call correctplayer()
            txtLT.BackColor = Color.Blue
            txtLT.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = LG.ToUpper Or txtEnterName.Text.ToUpper = "Ressler".ToUpper) And txtLG.Text = Nothing Then
            txtLG.Text = LG
            Call correctplayer()
            txtLG.BackColor = Color.Blue
            txtLG.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = C.ToUpper Or txtEnterName.Text.ToUpper = "Curry".ToUpper) And txtC.Text = Nothing Then
            txtC.Text = C
            Call correctplayer()
            txtC.BackColor = Color.Blue
            txtC.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = RG.ToUpper Or txtEnterName.Text.ToUpper = "Williams".ToUpper) And txtRG.Text = Nothing Then
            txtRG.Text = RG
            Call correctplayer()
            txtRG.BackColor = Color.Blue
            txtRG.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = RT.ToUpper Or txtEnterName.Text.ToUpper = "Sullivan".ToUpper) And txtRT.Text = Nothing Then
            txtRT.Text = RT
            Call correctplayer()
            txtRT.BackColor = Color.Blue
            txtRT.ForeColor = Color.White
        End If


        ' "Smith" is also listed for DT1 below, but a match here empties the entry first, so the
        ' surname alone fills DE1, and DT1 once DE1 is filled.
        If (txtEnterName.Text.ToUpper = DE1.ToUpper Or txtEnterName.Text.ToUpper = "Smith".ToUpper) And txtDE1.Text = Nothing Then
            txtDE1.Text = DE1
            Call correctplayer()
            txtDE1.BackColor = Color.Blue
            txtDE1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = DT1.ToUpper Or txtEnterName.Text.ToUpper = "Smith".ToUpper) And txtDT1.Text = Nothing Then
            txtDT1.Text = DT1
            Call correctplayer()
            txtDT1.BackColor = Color.Blue
            txtDT1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = DT2.ToUpper Or txtEnterName.Text.ToUpper = "Miller".ToUpper) And txtDT2.Text = Nothing Then
            txtDT2.Text = DT2
            Call correctplayer()
            txtDT2.BackColor = Color.Blue
            txtDT2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = DE2.ToUpper Or txtEnterName.Text.ToUpper = "Hilton".ToUpper) And txtDE2.Text = Nothing Then
            txtDE2.Text = DE2
            Call correctplayer()
            txtDE2.BackColor = Color.Blue
            txtDE2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = OLB1.ToUpper Or txtEnterName.Text.ToUpper = "Grant".ToUpper) And txtOLB1.Text = Nothing Then
            txtOLB1.Text = OLB1
            Call correctplayer()
            txtOLB1.BackColor = Color.Blue
            txtOLB1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = MLB.ToUpper Or txtEnterName.Text.ToUpper = "Curtis".ToUpper) And txtMLB.Text = Nothing Then
            txtMLB.Text = MLB
            Call correctplayer()
            txtMLB.BackColor = Color.Blue
            txtMLB.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = OLB2.ToUpper Or txtEnterName.Text.ToUpper = "Hendricks".ToUpper) And txtOLB2.Text = Nothing Then
            txtOLB2.Text = OLB2
            Call correctplayer()
            txtOLB2.BackColor = Color.Blue
            txtOLB2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = CB1.ToUpper Or txtEnterName.Text.ToUpper = "Stukes".ToUpper) And txtCB1.Text = Nothing Then
            txtCB1.Text = CB1
            Call correctplayer()
            txtCB1.BackColor = Color.Blue
            txtCB1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = S1.ToUpper Or txtEnterName.Text.ToUpper = "Logan".ToUpper) And txtS1.Text = Nothing Then
            txtS1.Text = S1
            Call correctplayer()
            txtS1.BackColor = Color.Blue
            txtS1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = S2.ToUpper Or txtEnterName.Text.ToUpper = "Volk".ToUpper) And txtS2.Text = Nothing Then
            txtS2.Text = S2
            Call correctplayer()
            txtS2.BackColor = Color.Blue
            txtS2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = CB2.ToUpper Or txtEnterName.Text.ToUpper = "Maxwell".ToUpper) And txtCB2.Text = Nothing Then
            txtCB2.Text = CB2
            Call correctplayer()
            txtCB2.BackColor = Color.Blue
            txtCB2.ForeColor = Color.White
        End If

        ' The Integer score is turned into text by VB's implicit conversion. This line runs on
        ' every keystroke, whether or not a name matched.
        lblScore.Text = score                                       '   update and display score
    End Sub
    ''' <summary>
    ''' Only the match blocks call this. Emptying txtEnterName raises TextChanged again while the
    ''' first call is still running. The nested call finds no match in the empty text, refreshes the
    ''' score label and returns, and then the outer call carries on with its remaining blocks.
    ''' </summary>
    Sub correctplayer()
        score += 1                                                  '   score is incremeted
        txtEnterName.Text = Nothing                                 '   the entername textbox is nothing
        txtEnterName.Focus()                                        '   focus is set on the entername textbox
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick '   the timer starts counting down

        seconds -= 1                                                '   each time the tick event handles the sub, seconds is decremented
        ' \ is integer division and Mod gives the remainder. With 299 seconds left, minutes is 4
        ' and minutes_left is 59, giving "4:59".
        Dim minutes As Integer = seconds \ 60                       '   dividing seconds by 60 gives minutes
        Dim minutes_left As Integer = seconds Mod 60                '   amount of seconds left after minutes leaves no remainder
        lblTimer.Text = minutes & ":" & minutes_left                '   the label displays minutes : minutes left

        ' This pads single-digit seconds. At 65 the line above writes "1:5" and this rewrites it
        ' as "1:05"; at 0 the label reads "0:00".
        If minutes_left < 10 Then
            lblTimer.Text = minutes & ":" & "0" & minutes_left
        End If

        ' At zero every answer is revealed without changing colours or score. That makes the
        ' all-filled check just below true, so the timer stops in the same tick.
        If seconds = 0 Then

            txtQB.Text = QB                                         '   at zero seconds, show answer in textboxes
            txtFB.Text = FB
            txtHB1.Text = HB1
            txtWR.Text = WR
            txtWR2.Text = WR2
            txtTE.Text = TE
            txtLT.Text = LT
            txtLG.Text = LG
            txtC.Text = C
            txtRG.Text = RG
            txtRT.Text = RT
            txtDE1.Text = DE1
            txtDT1.Text = DT1
            txtDT2.Text = DT2
            txtDE2.Text = DE2
            txtOLB1.Text = OLB1
            txtMLB.Text = MLB
            txtOLB2.Text = OLB2
            txtCB1.Text = CB1
            txtS1.Text = S1
            txtS2.Text = S2
            txtCB2.Text = CB2

        End If

        ' This check is also true once the player has named all 22 players, or after Give Up. In
        ' those cases the timer stops with time still left, and seconds keeps that value for a
        ' later Start.
        If txtQB.Text <> Nothing And txtFB.Text <> Nothing And txtHB1.Text <> Nothing And txtWR.Text <> Nothing _
            And txtWR2.Text <> Nothing And txtTE.Text <> Nothing And txtLT.Text <> Nothing And txtLG.Text <> Nothing _
            And txtC.Text <> Nothing And txtRG.Text <> Nothing And txtRT.Text <> Nothing And txtDE1.Text <> Nothing _
            And txtDT1.Text <> Nothing And txtDT2.Text <> Nothing And txtDE2.Text <> Nothing And txtOLB1.Text <> Nothing _
            And txtMLB.Text <> Nothing And txtOLB2.Text <> Nothing And txtCB1.Text <> Nothing And txtS1.Text <> Nothing _
            And txtS2.Text <> Nothing And txtCB2.Text <> Nothing Then

            Timer1.Enabled = False                                  '   when all answer textboxes are filled before the timer runs out, the timer is disabled
        End If

    End Sub

    ''' <summary>
    ''' This is the same reset as the menu handler, but the quiz form stays on screen.
    ''' </summary>
    Private Sub StartOverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartOverToolStripMenuItem.Click
        ' The timer goes off first so that clearing txtEnterName below does not run the matching
        ' code.
        Timer1.Enabled = False      '   values changed back to there original values
        seconds = 300
        score = 0
        lblTimer.Text = "5:00"
        lblScore.Text = "0"
        txtQB.Text = Nothing
        txtFB.Text = Nothing
        txtHB1.Text = Nothing
        txtWR.Text = Nothing
        txtWR2.Text = Nothing
        txtTE.Text = Nothing
        txtLT.Text = Nothing
        txtLG.Text = Nothing
        txtC.Text = Nothing
        txtRG.Text = Nothing
        txtRT.Text = Nothing
        txtDE1.Text = Nothing
        txtDT1.Text = Nothing
        txtDT2.Text = Nothing
        txtDE2.Text = Nothing
        txtOLB1.Text = Nothing
        txtMLB.Text = Nothing
        txtOLB2.Text = Nothing
        txtCB1.Text = Nothing
        txtS1.Text = Nothing
        txtS2.Text = Nothing
        txtCB2.Text = Nothing
        ' Named players' boxes go back to the designer's colours.
        For Each box As Control In Controls
            If TypeOf box Is TextBox Then box.ResetBackColor() : box.ForeColor = Color.Black
        Next
        txtEnterName.Text = Nothing
    End Sub

End Class
