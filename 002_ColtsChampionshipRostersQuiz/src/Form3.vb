''' <summary>
''' Runs a timed naming quiz. While the timer is enabled, each change to the entry box is checked
''' against twenty-two fixed names; a match fills that name's empty box, colours it, adds a point
''' and clears the entry. The timer counts down from 300 ticks and shows what is left as minutes and
''' seconds; at zero it reveals every name. The timer stops itself once every box is filled, whether
''' by play, Give Up or time-out. Start only enables the timer, so typing scores nothing before it,
''' and the two reset handlers put the count, score, labels, boxes and colours back to their
''' starting state.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Count of names scored this round; it is copied into lblScore after each entry check and
    ''' zeroed by both reset handlers.
    ''' </summary>
    Private score As Integer = 0
    ''' <summary>
    ''' Ticks left in the round. 300 displays as "5:00" because 300 \ 60 = 5 and 300 Mod 60 = 0,
    ''' which matches the text the reset handlers write. Start will not run the timer once this
    ''' reaches 0.
    ''' </summary>
    Private seconds As Double = 300

    ''' <summary>
    ''' Each constant is both the text written into its box and one accepted answer, matched without
    ''' regard to case. DT2's literal uses doubled quotes, so the stored text contains quotation
    ''' marks; that makes the full form awkward to type, and its check accepts three shorter forms
    ''' as well.
    ''' </summary>
    Private Const QB As String = "Johnny Unitas"
    Private Const FB As String = "Alan Ameche"
    Private Const HB1 As String = "Lenny Moore"
    Private Const HB2 As String = "Alex Hawkins"
    Private Const WR As String = "Raymond Berry"
    Private Const TE As String = "Jim Mutscheller"
    Private Const LT As String = "Jim Parker"
    Private Const LG As String = "Art Spinney"
    Private Const C As String = "Buzz Nutter"
    Private Const RG As String = "Alex Sandusky"
    Private Const RT As String = "George Preas"
    Private Const DE1 As String = "Gino Marchetti"
    Private Const DT1 As String = "Art Donovan"
    Private Const DT2 As String = "Gene ""Big Daddy"" Lipscomb"
    Private Const DE2 As String = "Don Joyce"
    Private Const OLB1 As String = "Bill Pellington"
    Private Const MLB As String = "Dick Szymanski"
    Private Const OLB2 As String = "Don Shinnick"
    Private Const CB1 As String = "Carl Taseff"
    Private Const S1 As String = "Andy Nelson"
    Private Const S2 As String = "Ray Brown"
    Private Const CB2 As String = "Milt Davis"

    ''' <summary>
    ''' Focus moves to the entry box so the player can type at once. Clicking again while the timer
    ''' runs changes nothing, since it is already enabled, and after the time is up it starts nothing.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        txtEnterName.Focus()
        If seconds > 0 Then Timer1.Enabled = True
    End Sub

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnGiveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGiveUp.Click
        ' The names are revealed without the blue colouring or any points, and the timer is left
        ' running. Because every box is now non-empty, no later entry can score, and the next
        ' tick's all-filled check stops the timer.
        txtQB.Text = QB
        txtFB.Text = FB
        txtHB1.Text = HB1
        txtHB2.Text = HB2
        txtWR.Text = WR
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

    Private Sub MenuToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolStripMenuItem1.Click
        ' The other form is shown before the reset. Hiding keeps this instance alive and
        ' Form3_Load does nothing, so the clearing below is what makes a later visit start fresh.
        Form1.Show()
        Me.Hide()

        Timer1.Enabled = False
        seconds = 300
        score = 0
        lblTimer.Text = "5:00"
        lblScore.Text = "0"
        txtQB.Text = vbNullString
        txtFB.Text = vbNullString
        txtHB1.Text = vbNullString
        txtHB2.Text = vbNullString
        txtWR.Text = vbNullString
        txtTE.Text = vbNullString
        txtLT.Text = vbNullString
        txtLG.Text = vbNullString
        txtC.Text = vbNullString
        txtRG.Text = vbNullString
        txtRT.Text = vbNullString

        txtDE1.Text = vbNullString
        txtDT1.Text = vbNullString
        txtDT2.Text = vbNullString
        txtDE2.Text = vbNullString
        txtOLB1.Text = vbNullString
        txtMLB.Text = vbNullString
        txtOLB2.Text = vbNullString
        txtCB1.Text = vbNullString
        txtS1.Text = vbNullString
        txtS2.Text = vbNullString
        txtCB2.Text = vbNullString
        ' Named players' boxes go back to the designer's colours.
        For Each box As Control In Controls
            ' ResetBackColor undoes the blue set on a correct answer, and the foreground is set to
            ' black to replace the white. The entry box is among the controls visited.
            If TypeOf box Is TextBox Then box.ResetBackColor() : box.ForeColor = Color.Black
        Next
        txtEnterName.Text = vbNullString

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Ends the whole application, not just this form.
        Application.Exit()
    End Sub

    Private Sub txtEnterName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnterName.TextChanged
        ' A name scores only while the clock runs and only into its own empty box, so a name
        ' typed before Start, again, after Give Up or after the time is up scores nothing.
        If Timer1.Enabled = False Then Exit Sub
        ' Both sides are upper-cased, so case is ignored, but the whole entry must equal the full
        ' name or the surname exactly; nothing is trimmed, so a trailing space stops a match.
        ' Typing "unitas" letter by letter first matches at the sixth letter. In VB, = treats
        ' vbNullString and "" as equal, so an empty box counts as unfilled.
        If (txtEnterName.Text.ToUpper = QB.ToUpper Or txtEnterName.Text.ToUpper = "Unitas".ToUpper) And txtQB.Text = vbNullString Then
            txtQB.Text = QB
            correctplayer()
            txtQB.BackColor = Color.Blue
            txtQB.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = FB.ToUpper Or txtEnterName.Text.ToUpper = "Ameche".ToUpper) And txtFB.Text = vbNullString Then
            txtFB.Text = FB
            correctplayer()
            txtFB.BackColor = Color.Blue
            txtFB.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = HB1.ToUpper Or txtEnterName.Text.ToUpper = "Moore".ToUpper) And txtHB1.Text = vbNullString Then
            txtHB1.Text = HB1
            correctplayer()
            txtHB1.BackColor = Color.Blue
            txtHB1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = HB2.ToUpper Or txtEnterName.Text.ToUpper = "Hawkins".ToUpper) And txtHB2.Text = vbNullString Then
            txtHB2.Text = HB2
            correctplayer()
            txtHB2.BackColor = Color.Blue
            txtHB2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = WR.ToUpper Or txtEnterName.Text.ToUpper = "Berry".ToUpper) And txtWR.Text = vbNullString Then
            txtWR.Text = WR
            correctplayer()
            txtWR.BackColor = Color.Blue
            txtWR.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = TE.ToUpper Or txtEnterName.Text.ToUpper = "Mutscheller".ToUpper) And txtTE.Text = vbNullString Then
            txtTE.Text = TE
            correctplayer()
            txtTE.BackColor = Color.Blue
            txtTE.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = LT.ToUpper Or txtEnterName.Text.ToUpper = "Parker".ToUpper) And txtLT.Text = vbNullString Then
            txtLT.Text = LT
            correctplayer()
            txtLT.BackColor = Color.Blue
            txtLT.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = LG.ToUpper Or txtEnterName.Text.ToUpper = "Spinney".ToUpper) And txtLG.Text = vbNullString Then
            txtLG.Text = LG
            correctplayer()
            txtLG.BackColor = Color.Blue
            txtLG.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = C.ToUpper Or txtEnterName.Text.ToUpper = "Nutter".ToUpper) And txtC.Text = vbNullString Then
            txtC.Text = C
            correctplayer()
            txtC.BackColor = Color.Blue
            txtC.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = RG.ToUpper Or txtEnterName.Text.ToUpper = "Sandusky".ToUpper) And txtRG.Text = vbNullString Then
            txtRG.Text = RG
            correctplayer()
            txtRG.BackColor = Color.Blue
            txtRG.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = RT.ToUpper Or txtEnterName.Text.ToUpper = "Preas".ToUpper) And txtRT.Text = vbNullString Then
            txtRT.Text = RT
            correctplayer()
            txtRT.BackColor = Color.Blue
            txtRT.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = DE1.ToUpper Or txtEnterName.Text.ToUpper = "Marchetti".ToUpper) And txtDE1.Text = vbNullString Then
            txtDE1.Text = DE1
            correctplayer()
            txtDE1.BackColor = Color.Blue
            txtDE1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = DT1.ToUpper Or txtEnterName.Text.ToUpper = "Donovan".ToUpper) And txtDT1.Text = vbNullString Then
            txtDT1.Text = DT1
            correctplayer()
            txtDT1.BackColor = Color.Blue
            txtDT1.ForeColor = Color.White
        End If

        ' This box accepts four forms, the stored name, the surname, the nickname or first name
        ' plus surname, all compared in upper case.
        If (txtEnterName.Text.ToUpper = DT2.ToUpper Or txtEnterName.Text.ToUpper = "Lipscomb".ToUpper _
            Or txtEnterName.Text.ToUpper = "Big Daddy".ToUpper Or txtEnterName.Text.ToUpper = "Gene Lipscomb".ToUpper) And txtDT2.Text = vbNullString Then
            txtDT2.Text = DT2
            correctplayer()
            txtDT2.BackColor = Color.Blue
            txtDT2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = DE2.ToUpper Or txtEnterName.Text.ToUpper = "Joyce".ToUpper) And txtDE2.Text = vbNullString Then
            txtDE2.Text = DE2
            correctplayer()
            txtDE2.BackColor = Color.Blue
            txtDE2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = OLB1.ToUpper Or txtEnterName.Text.ToUpper = "Pellington".ToUpper) And txtOLB1.Text = vbNullString Then
            txtOLB1.Text = OLB1
            correctplayer()
            txtOLB1.BackColor = Color.Blue
            txtOLB1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = MLB.ToUpper Or txtEnterName.Text.ToUpper = "Szymanski".ToUpper) And txtMLB.Text = vbNullString Then
            txtMLB.Text = MLB
            correctplayer()
            txtMLB.BackColor = Color.Blue
            txtMLB.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = OLB2.ToUpper Or txtEnterName.Text.ToUpper = "Shinnick".ToUpper) And txtOLB2.Text = vbNullString Then
            txtOLB2.Text = OLB2
            correctplayer()
            txtOLB2.BackColor = Color.Blue
            txtOLB2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = CB1.ToUpper Or txtEnterName.Text.ToUpper = "Taseff".ToUpper) And txtCB1.Text = vbNullString Then
            txtCB1.Text = CB1
            correctplayer()
            txtCB1.BackColor = Color.Blue
            txtCB1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = S1.ToUpper Or txtEnterName.Text.ToUpper = "Nelson".ToUpper) And txtS1.Text = vbNullString Then
            txtS1.Text = S1
            correctplayer()
            txtS1.BackColor = Color.Blue
            txtS1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = S2.ToUpper Or txtEnterName.Text.ToUpper = "Brown".ToUpper) And txtS2.Text = vbNullString Then
            txtS2.Text = S2
            correctplayer()
            txtS2.BackColor = Color.Blue
            txtS2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = CB2.ToUpper Or txtEnterName.Text.ToUpper = "Davis".ToUpper) And txtCB2.Text = vbNullString Then
            txtCB2.Text = CB2
            correctplayer()
            txtCB2.BackColor = Color.Blue
            txtCB2.ForeColor = Color.White
        End If

        ' This runs on every change while the timer is enabled, whether or not anything matched,
        ' so the label always mirrors score. The Integer is converted to text implicitly.
        lblScore.Text = score

    End Sub

    Sub correctplayer()
        score += 1
        ' Clearing the box raises TextChanged again. That nested run matches nothing because the
        ' empty text equals no name, and it writes the score. The rest of the outer run then
        ' compares against the now-empty text, so one entry fills at most one box.
        txtEnterName.Text = vbNullString
        txtEnterName.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick takes one from the count; the all-filled check further down is what stops the
        ' timer.
        seconds -= 1

        ' \ is integer division, and Mod gives the remainder. For example, 299 gives 4 and 59, so
        ' the label reads "4:59".
        Dim minutes As Integer = seconds \ 60
        Dim secondsleft As Integer = seconds Mod 60
        lblTimer.Text = minutes & ":" & secondsleft

        ' This pads single-digit seconds. At 65 the line above writes "1:5", and this line
        ' rewrites it as "1:05".
        If secondsleft < 10 Then
            lblTimer.Text = minutes & ":0" & secondsleft
        End If

        ' At zero every box is filled with its name. The check below then sees them all filled and
        ' stops the timer on this same tick, so the count never goes below zero.
        If seconds = 0 Then
            txtQB.Text = QB
            txtFB.Text = FB
            txtHB1.Text = HB1
            txtHB2.Text = HB2
            txtWR.Text = WR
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

        ' This checks all twenty-two boxes. Boxes are filled only by a correct entry, Give Up or
        ' time-out, so the timer stops on the first tick after the last of these fills the final
        ' box.
        If txtQB.Text <> vbNullString And txtFB.Text <> vbNullString And txtHB1.Text <> vbNullString _
            And txtHB2.Text <> vbNullString And txtWR.Text <> vbNullString And txtTE.Text <> vbNullString _
            And txtLT.Text <> vbNullString And txtLG.Text <> vbNullString And txtC.Text <> vbNullString _
            And txtRG.Text <> vbNullString And txtRT.Text <> vbNullString And txtDE1.Text <> vbNullString _
            And txtDT1.Text <> vbNullString And txtDT2.Text <> vbNullString And txtDE2.Text <> vbNullString _
            And txtOLB1.Text <> vbNullString And txtMLB.Text <> vbNullString And txtOLB2.Text <> vbNullString _
            And txtCB1.Text <> vbNullString And txtS1.Text <> vbNullString And txtS2.Text <> vbNullString And txtCB2.Text <> vbNullString Then

            Timer1.Enabled = False
        End If
    End Sub

    Private Sub StartOverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartOverToolStripMenuItem.Click
        ' This is the same reset as the menu handler, but the quiz stays on this form. Play
        ' resumes only after Start re-enables the timer, which it does because seconds is back at
        ' 300.
        Timer1.Enabled = False
        seconds = 300
        score = 0
        lblTimer.Text = "5:00"
        lblScore.Text = "0"
        txtQB.Text = vbNullString
        txtFB.Text = vbNullString
        txtHB1.Text = vbNullString
        txtHB2.Text = vbNullString
        txtWR.Text = vbNullString
        txtTE.Text = vbNullString
        txtLT.Text = vbNullString
        txtLG.Text = vbNullString
        txtC.Text = vbNullString
        txtRG.Text = vbNullString
        txtRT.Text = vbNullString

        txtDE1.Text = vbNullString
        txtDT1.Text = vbNullString
        txtDT2.Text = vbNullString
        txtDE2.Text = vbNullString
        txtOLB1.Text = vbNullString
        txtMLB.Text = vbNullString
        txtOLB2.Text = vbNullString
        txtCB1.Text = vbNullString
        txtS1.Text = vbNullString
        txtS2.Text = vbNullString
        txtCB2.Text = vbNullString
        ' Named players' boxes go back to the designer's colours.
        For Each box As Control In Controls
            If TypeOf box Is TextBox Then box.ResetBackColor() : box.ForeColor = Color.Black
        Next
        txtEnterName.Text = vbNullString
    End Sub

End Class
