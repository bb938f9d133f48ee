''' <summary>
''' Runs a timed roster quiz in which the player types names into one entry box. A full name or
''' surname that matches a constant fills its position's box, turns it blue and adds a point. Start
''' enables the timer, whose ticks count seconds down from 300 and show them as minutes and seconds;
''' at zero every box gets its answer. The tick stops the timer once all twenty-two position boxes
''' hold text. The timer's Enabled flag is the shared state that decides whether typing scores, and
''' both reset paths turn it off first.
''' </summary>
Public Class Form6
    ''' <summary>
    ''' Points earned this round; only correctplayer raises it, and both reset paths put it back to
    ''' 0.
    ''' </summary>
    Dim score As Integer = 0
    ''' <summary>
    ''' Ticks left on the clock, where 300 shows as 5:00. It is a Double but only ever holds whole
    ''' values, which the tick splits with \ and Mod.
    ''' </summary>
    Dim seconds As Double = 300
    ''' <summary>
    ''' Each constant is the full name accepted for its position and also the answer written into
    ''' its box by Give Up or when the clock reaches zero; the accepted surnames are written
    ''' separately in txtEnterName_TextChanged.
    ''' </summary>
    Const QB As String = "Peyton Manning"
    Const HB1 As String = "Dominic Rhodes"
    Const WR As String = "Marvin Harrison"
    Const WR2 As String = "Reggie Wayne"
    Const TE As String = "Dallas Clark"
    Const TE2 As String = "Ben Utecht"
    Const LT As String = "Tarik Glenn"
    Const LG As String = "Dylan Gandy"
    Const C As String = "Jeff Saturday"
    Const RG As String = "Jake Scott"
    Const RT As String = "Ryan Diem"
    Const DE1 As String = "Robert Mathis"
    Const DT1 As String = "Anthony McFarland"
    Const DT2 As String = "Raheem Brock"
    Const DE2 As String = "Dwight Freeney"
    Const OLB1 As String = "Gilbert Gardner"
    Const MLB As String = "Gary Brackett"
    Const OLB2 As String = "Cato June"
    Const CB1 As String = "Nick Harper"
    Const S1 As String = "Bob Sanders"
    Const S2 As String = "Antoine Bethea"
    Const CB2 As String = "Jason David"

    ''' <summary>
    ''' Focus goes to the entry box so the player can type at once. The countdown continues from the
    ''' current value of seconds and is not reset here, and does not start again once it is at zero.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        txtEnterName.Focus()
        If seconds > 0 Then Timer1.Enabled = True
    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Fills every position box with its answer but leaves the timer running; the next tick sees
    ''' all boxes filled and stops it, after one more second has come off the clock. Boxes filled
    ''' this way keep their default colours and add nothing to score, and since no box is empty any
    ''' more, typing cannot score either.
    ''' </summary>
    Private Sub btnGiveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGiveUp.Click
        txtQB.Text = QB
        txtHB1.Text = HB1
        txtWR.Text = WR
        txtWR2.Text = WR2
        txtTE.Text = TE
        txtTE2.Text = TE2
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
    ''' Returns to Form1 and hides this form, then resets the round the same way as Start Over, so
    ''' the quiz is fresh if this form is shown again. The timer is stopped before any box is
    ''' cleared.
    ''' </summary>
    Private Sub MenuToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolStripMenuItem1.Click
        Form1.Show()
        Me.Hide()
        Timer1.Enabled = False
        seconds = 300
        score = 0
        lblTimer.Text = "5:00"
        lblScore.Text = "0"
        txtQB.Text = Nothing
        txtHB1.Text = Nothing
        txtWR.Text = Nothing
        txtWR2.Text = Nothing
        txtTE.Text = Nothing
        txtTE2.Text = Nothing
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
            ' Back colour goes back to its default while fore colour is set to black; this touches
            ' each TextBox directly in Controls, the entry box included.
            If TypeOf box Is TextBox Then box.ResetBackColor() : box.ForeColor = Color.Black
        Next
        ' Clearing the entry box raises TextChanged, which returns at once as the clock is stopped.
        txtEnterName.Text = Nothing
    End Sub

    ''' <summary>
    ''' Ends the whole application, not just this form, so Form1 and any other open or hidden forms
    ''' close too.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub txtEnterName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnterName.TextChanged
        ' A name scores only while the clock runs and only into its own empty box, so a name
        ' typed before Start, again, after Give Up or after the time is up scores nothing.
        If Timer1.Enabled = False Then Exit Sub
        ' The check runs on every keystroke, so a partial entry never matches and the box fills
        ' the moment the last letter is typed. Both sides go through ToUpper, so typing the
        ' surname in lower case gives the same string as the upper-cased literal. The box must be
        ' empty, and in VB an empty Text compares equal to Nothing.
        If (txtEnterName.Text.ToUpper = QB.ToUpper Or txtEnterName.Text.ToUpper = "Manning".ToUpper) And txtQB.Text = Nothing Then
            txtQB.Text = QB
            ' correctplayer clears the entry box, which raises this handler again inside itself;
            ' that nested run sees empty text, matches nothing and writes the score label. Back
            ' here, every later check also sees empty text, so one entry fills at most one box.
            correctplayer()
            txtQB.BackColor = Color.Blue
            txtQB.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = HB1.ToUpper Or txtEnterName.Text.ToUpper = "Rhodes".ToUpper) And txtHB1.Text = Nothing Then
            txtHB1.Text = HB1
            correctplayer()
            txtHB1.BackColor = Color.Blue
            txtHB1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = WR.ToUpper Or txtEnterName.Text.ToUpper = "Harrison".ToUpper) And txtWR.Text = Nothing Then
            txtWR.Text = WR
            correctplayer()
            txtWR.BackColor = Color.Blue
            txtWR.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = WR2.ToUpper Or txtEnterName.Text.ToUpper = "Wayne".ToUpper) And txtWR2.Text = Nothing Then
            txtWR2.Text = WR2
            correctplayer()
            txtWR2.BackColor = Color.Blue
            txtWR2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = TE.ToUpper Or txtEnterName.Text.ToUpper = "Clark".ToUpper) And txtTE.Text = Nothing Then
            txtTE.Text = TE
            correctplayer()
            txtTE.BackColor = Color.Blue
            txtTE.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = TE2.ToUpper Or txtEnterName.Text.ToUpper = "Utecht".ToUpper) And txtTE2.Text = Nothing Then
            txtTE2.Text = TE2
            correctplayer()
            txtTE2.BackColor = Color.Blue
            txtTE2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = LT.ToUpper Or txtEnterName.Text.ToUpper = "Glenn".ToUpper) And txtLT.Text = Nothing Then
            txtLT.Text = LT
            correctplayer()
            txtLT.BackColor = Color.Blue
            txtLT.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = LG.ToUpper Or txtEnterName.Text.ToUpper = "Gandy".ToUpper) And txtLG.Text = Nothing Then
            txtLG.Text = LG
            correctplayer()
            txtLG.BackColor = Color.Blue
            txtLG.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = C.ToUpper Or txtEnterName.Text.ToUpper = "Saturday".ToUpper) And txtC.Text = Nothing Then
            txtC.Text = C
            correctplayer()
            txtC.BackColor = Color.Blue
            txtC.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = RG.ToUpper Or txtEnterName.Text.ToUpper = "Scott".ToUpper) And txtRG.Text = Nothing Then
            txtRG.Text = RG
            correctplayer()
            txtRG.BackColor = Color.Blue
            txtRG.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = RT.ToUpper Or txtEnterName.Text.ToUpper = "Diem".ToUpper) And txtRT.Text = Nothing Then
            txtRT.Text = RT
            correctplayer()
            txtRT.BackColor = Color.Blue
            txtRT.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = DE1.ToUpper Or txtEnterName.Text.ToUpper = "Mathis".ToUpper) And txtDE1.Text = Nothing Then
            txtDE1.Text = DE1
            correctplayer()
            txtDE1.BackColor = Color.Blue
            txtDE1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = DT1.ToUpper Or txtEnterName.Text.ToUpper = "McFarland".ToUpper) And txtDT1.Text = Nothing Then
            txtDT1.Text = DT1
            correctplayer()
            txtDT1.BackColor = Color.Blue
            txtDT1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = DT2.ToUpper Or txtEnterName.Text.ToUpper = "Brock".ToUpper) And txtDT2.Text = Nothing Then
            txtDT2.Text = DT2
            correctplayer()
            txtDT2.BackColor = Color.Blue
            txtDT2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = DE2.ToUpper Or txtEnterName.Text.ToUpper = "Freeney".ToUpper) And txtDE2.Text = Nothing Then
            txtDE2.Text = DE2
            correctplayer()
            txtDE2.BackColor = Color.Blue
            txtDE2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = OLB1.ToUpper Or txtEnterName.Text.ToUpper = "Gardner".ToUpper) And txtOLB1.Text = Nothing Then
            txtOLB1.Text = OLB1
            correctplayer()
            txtOLB1.BackColor = Color.Blue
            txtOLB1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = MLB.ToUpper Or txtEnterName.Text.ToUpper = "Brackett".ToUpper) And txtMLB.Text = Nothing Then
            txtMLB.Text = MLB
            correctplayer()
            txtMLB.BackColor = Color.Blue
            txtMLB.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = OLB2.ToUpper Or txtEnterName.Text.ToUpper = "June".ToUpper) And txtOLB2.Text = Nothing Then
            txtOLB2.Text = OLB2
            correctplayer()
            txtOLB2.BackColor = Color.Blue
            txtOLB2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = CB1.ToUpper Or txtEnterName.Text.ToUpper = "Harper".ToUpper) And txtCB1.Text = Nothing Then
            txtCB1.Text = CB1
            correctplayer()
            txtCB1.BackColor = Color.Blue
            txtCB1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = S1.ToUpper Or txtEnterName.Text.ToUpper = "Sanders".ToUpper) And txtS1.Text = Nothing Then
            txtS1.Text = S1
            correctplayer()
            txtS1.BackColor = Color.Blue
            txtS1.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = S2.ToUpper Or txtEnterName.Text.ToUpper = "Bethea".ToUpper) And txtS2.Text = Nothing Then
            txtS2.Text = S2
            correctplayer()
            txtS2.BackColor = Color.Blue
            txtS2.ForeColor = Color.White
        End If
        If (txtEnterName.Text.ToUpper = CB2.ToUpper Or txtEnterName.Text.ToUpper = "David".ToUpper) And txtCB2.Text = Nothing Then
            txtCB2.Text = CB2
            correctplayer()
            txtCB2.BackColor = Color.Blue
            txtCB2.ForeColor = Color.White
        End If
        ' Shows score after every keystroke, whether or not anything matched, with the Integer
        ' turned into text implicitly.
        lblScore.Text = score
    End Sub

    ''' <summary>
    ''' Called only right after a box is filled. It counts the point, then clears and refocuses the
    ''' entry box so the next name can be typed at once. The caller colours the box after this
    ''' returns.
    ''' </summary>
    Public Sub correctplayer()
        score = score + 1
        txtEnterName.Text = Nothing
        txtEnterName.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim min As Integer
        Dim sec As Integer
        ' Worked example: from 300 the first tick gives 299, so min = 299 \ 60 = 4 and sec = 299
        ' Mod 60 = 59, shown as 4:59. When seconds drops from 70 to 69, sec = 9 first shows as 1:9
        ' and is then rewritten with a leading zero as 1:09.
        seconds = seconds - 1
        min = seconds \ 60
        sec = seconds Mod 60
        lblTimer.Text = min & ":" & sec
        If sec < 10 Then
            lblTimer.Text = min & ":0" & sec
        End If
        ' The tick that reaches zero shows 0:00 and writes every answer into its box. The check
        ' below then stops the timer on this same tick, so seconds does not go below zero, and
        ' btnStart will not restart the clock at zero.
        If seconds = 0 Then
            txtQB.Text = QB
            txtHB1.Text = HB1
            txtWR.Text = WR
            txtWR2.Text = WR2
            txtTE.Text = TE
            txtTE2.Text = TE2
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
        ' Stops the clock once all twenty-two boxes hold text, whether they were filled by
        ' guesses, by Give Up or at zero. With the timer off, txtEnterName_TextChanged scores
        ' nothing. This runs only on ticks, so a round finished by the last correct guess stops at
        ' the next tick.
        If txtQB.Text <> Nothing And txtHB1.Text <> Nothing And txtWR.Text <> Nothing And txtWR2.Text <> Nothing And txtTE.Text <> Nothing And txtTE2.Text <> Nothing And txtLT.Text <> Nothing And txtLG.Text <> Nothing And txtC.Text <> Nothing And txtRG.Text <> Nothing And txtRT.Text <> Nothing And txtDE1.Text <> Nothing And txtDT1.Text <> Nothing And txtDT2.Text <> Nothing And txtDE2.Text <> Nothing And txtOLB1.Text <> Nothing And txtMLB.Text <> Nothing And txtOLB2.Text <> Nothing And txtCB1.Text <> Nothing And txtS1.Text <> Nothing And txtS2.Text <> Nothing And txtCB2.Text <> Nothing Then
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Resets the round in place. It stops the timer first, then puts seconds and score back to 300
    ''' and 0, restores both labels, empties every position box and resets the colours. The clock
    ''' then waits for Start again.
    ''' </summary>
    Private Sub StartOverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartOverToolStripMenuItem.Click
        Timer1.Enabled = False
        seconds = 300
        score = 0
        lblTimer.Text = "5:00"
        lblScore.Text = "0"
        txtQB.Text = Nothing
        txtHB1.Text = Nothing
        txtWR.Text = Nothing
        txtWR2.Text = Nothing
        txtTE.Text = Nothing
        txtTE2.Text = Nothing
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
        ' Emptied only after the timer is off, so the TextChanged it raises returns at once
        ' without scoring.
        txtEnterName.Text = Nothing
    End Sub
End Class
