''' <summary>
''' A timed recall quiz. Each change to the entry box is compared, ignoring case, against 22 full
''' names and one surname for each. A match fills that position's empty box in blue, adds a point
''' and clears the entry. Timer1 counts the shared seconds field down from 300 and at zero writes
''' every name into the boxes. Timer1.Enabled acts as the round's open flag, so Start must run
''' before typing scores. Once every box holds a name nothing more can score, and the next tick
''' turns the timer off. Start Over and the menu item restore score, clock and boxes.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Points in this round. Only correctplayer raises it, and Give Up or time-out leave it as
    ''' earned, so it counts only names the player typed.
    ''' </summary>
    Dim score As Integer = 0
    ''' <summary>
    ''' Remaining Timer1 ticks, shown as m:ss. Both resets restore 300 alongside the "5:00" label.
    ''' It only moves in whole steps of one, so the minutes and seconds split in Timer1_Tick stays
    ''' exact.
    ''' </summary>
    Dim seconds As Double = 300
    ''' <summary>
    ''' Each constant is the full name for the text box with the same suffix. A full-name answer
    ''' must equal it, ignoring case, and Give Up and time-out write it into the box.
    ''' </summary>
    Const QB As String = "Earl Morrall"
    Const FB As String = "Jerry Hill"
    Const HB1 As String = "Tom Matte"
    Const WR As String = "Willie Richardson"
    Const WR2 As String = "Jimmy Orr"
    Const TE As String = "John Mackey"
    Const LT As String = "Bob Vogel"
    Const LG As String = "Glenn Ressler"
    Const C As String = "Bill Curry"
    Const RG As String = "Dan Sullivan"
    Const RT As String = "Sam Ball"
    Const DE1 As String = "Bubba Smith"
    Const DT1 As String = "Billy Ray Smith"
    Const DT2 As String = "Fred Miller"
    Const DE2 As String = "Ordell Braase"
    Const OLB1 As String = "Mike Curtis"
    Const MLB As String = "Dennis Gaubatz"
    Const OLB2 As String = "Don Shinnick"
    Const CB1 As String = "Bobby Boyd"
    Const S1 As String = "Jerry Logan"
    Const S2 As String = "Rick Volk"
    Const CB2 As String = "Lenny Lyles"

    ''' <summary>
    ''' Focus goes to the entry box so the player can type at once. Enabling a timer that is already
    ''' running leaves the countdown where it is; once the time is up the timer stays off.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        txtEnterName.Focus()
        If seconds > 0 Then Timer1.Enabled = True
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Reveals the roster without touching score or colours, so revealed names keep the default
    ''' colours while typed ones are blue. The timer keeps running, but with no box blank nothing
    ''' typed can score, and the next tick stops the clock.
    ''' </summary>
    Private Sub btnGiveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGiveUp.Click
        txtQB.Text = QB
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
    ''' Shows Form1 and hides this form, then resets the same state as Start Over, the entry box
    ''' included. Returning later therefore begins a fresh round with the timer stopped.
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
        ' As in Start Over, this runs after the timer is stopped, so the TextChanged it raises
        ' returns at the gate.
        txtEnterName.Text = Nothing
    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form, so this ends the whole program rather than going
    ''' back to Form1.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub txtEnterName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnterName.TextChanged
        ' A name scores only while the clock runs and only into its own empty box, so a name
        ' typed before Start, again, after Give Up or after the time is up scores nothing.
        If Timer1.Enabled = False Then Exit Sub
        'Quarterback

        If (txtEnterName.Text.ToUpper = QB.ToUpper Or txtEnterName.Text.ToUpper = "Morrall".ToUpper) And txtQB.Text = Nothing Then
            txtQB.Text = QB
            ' correctplayer clears the entry box, which raises TextChanged again inside this call.
            ' That nested pass sees empty text, matches nothing and only refreshes lblScore. The
            ' remaining checks here then run against the emptied text.
            Call correctplayer()
            txtQB.BackColor = Color.Blue
            txtQB.ForeColor = Color.White
        End If
        'Fullback
        If (txtEnterName.Text.ToUpper = FB.ToUpper Or txtEnterName.Text.ToUpper = "Hill".ToUpper) And txtFB.Text = Nothing Then
            txtFB.Text = FB
            Call correctplayer()
            txtFB.BackColor = Color.Blue
            txtFB.ForeColor = Color.White
        End If
        'Halfback
        If (txtEnterName.Text.ToUpper = HB1.ToUpper Or txtEnterName.Text.ToUpper = "Matte".ToUpper) And txtHB1.Text = Nothing Then
            txtHB1.Text = HB1
            Call correctplayer()
            txtHB1.BackColor = Color.Blue
            txtHB1.ForeColor = Color.White
        End If
        'Wide Receiver 1
        If (txtEnterName.Text.ToUpper = WR.ToUpper Or txtEnterName.Text.ToUpper = "Richardson".ToUpper) And txtWR.Text = Nothing Then
            txtWR.Text = WR
            Call correctplayer()
            txtWR.BackColor = Color.Blue
            txtWR.ForeColor = Color.White
        End If
        'Wide Receiver 2
        If (txtEnterName.Text.ToUpper = WR2.ToUpper Or txtEnterName.Text.ToUpper = "Orr".ToUpper) And txtWR2.Text = Nothing Then
            txtWR2.Text = WR2
            Call correctplayer()
            txtWR2.BackColor = Color.Blue
            txtWR2.ForeColor = Color.White
        End If
        'Tight End
        If (txtEnterName.Text.ToUpper = TE.ToUpper Or txtEnterName.Text.ToUpper = "Mackey".ToUpper) And txtTE.Text = Nothing Then
            txtTE.Text = TE
            Call correctplayer()
            txtTE.BackColor = Color.Blue
            txtTE.ForeColor = Color.White
        End If
        'Left Tackle
        If (txtEnterName.Text.ToUpper = LT.ToUpper Or txtEnterName.Text.ToUpper = "Vogel".ToUpper) And txtLT.Text = Nothing Then
            txtLT.Text = LT
            Call correctplayer()
            txtLT.BackColor = Color.Blue
            txtLT.ForeColor = Color.White
        End If
        'Left Guard
        If (txtEnterName.Text.ToUpper = LG.ToUpper Or txtEnterName.Text.ToUpper = "Ressler".ToUpper) And txtLG.Text = Nothing Then
            txtLG.Text = LG
            Call correctplayer()
            txtLG.BackColor = Color.Blue
            txtLG.ForeColor = Color.White
        End If
        'Center
        If (txtEnterName.Text.ToUpper = C.ToUpper Or txtEnterName.Text.ToUpper = "Curry".ToUpper) And txtC.Text = Nothing Then
            txtC.Text = C
            Call correctplayer()
            txtC.BackColor = Color.Blue
            txtC.ForeColor = Color.White
        End If
        'Right Guard
        If (txtEnterName.Text.ToUpper = RG.ToUpper Or txtEnterName.Text.ToUpper = "Sullivan".ToUpper) And txtRG.Text = Nothing Then
            txtRG.Text = RG
            Call correctplayer()
            txtRG.BackColor = Color.Blue
            txtRG.ForeColor = Color.White
        End If
        'Right Tackle
        If (txtEnterName.Text.ToUpper = RT.ToUpper Or txtEnterName.Text.ToUpper = "Ball".ToUpper) And txtRT.Text = Nothing Then
            txtRT.Text = RT
            Call correctplayer()
            txtRT.BackColor = Color.Blue
            txtRT.ForeColor = Color.White
        End If
        'Defensive End 1
        If (txtEnterName.Text.ToUpper = DE1.ToUpper Or txtEnterName.Text.ToUpper = "Smith".ToUpper) And txtDE1.Text = Nothing Then
            txtDE1.Text = DE1
            Call correctplayer()
            txtDE1.BackColor = Color.Blue
            txtDE1.ForeColor = Color.White
        End If
        'Defensive Tackle 1
        If (txtEnterName.Text.ToUpper = DT1.ToUpper Or txtEnterName.Text.ToUpper = "Smith".ToUpper) And txtDT1.Text = Nothing Then
            txtDT1.Text = DT1
            Call correctplayer()
            txtDT1.BackColor = Color.Blue
            txtDT1.ForeColor = Color.White
        End If
        'Defensive Tackle 2
        If (txtEnterName.Text.ToUpper = DT2.ToUpper Or txtEnterName.Text.ToUpper = "Miller".ToUpper) And txtDT2.Text = Nothing Then
            txtDT2.Text = DT2
            Call correctplayer()
            txtDT2.BackColor = Color.Blue
            txtDT2.ForeColor = Color.White
        End If
        'Defensive End2
        If (txtEnterName.Text.ToUpper = DE2.ToUpper Or txtEnterName.Text.ToUpper = "Braase".ToUpper) And txtDE2.Text = Nothing Then
            txtDE2.Text = DE2
            Call correctplayer()
            txtDE2.BackColor = Color.Blue
            txtDE2.ForeColor = Color.White
        End If
        'Outside Linebacker 1
        If (txtEnterName.Text.ToUpper = OLB1.ToUpper Or txtEnterName.Text.ToUpper = "Curtis".ToUpper) And txtOLB1.Text = Nothing Then
            txtOLB1.Text = OLB1
            Call correctplayer()
            txtOLB1.BackColor = Color.Blue
            txtOLB1.ForeColor = Color.White
        End If
        'Middle Linebacker 
        If (txtEnterName.Text.ToUpper = MLB.ToUpper Or txtEnterName.Text.ToUpper = "Gaubatz".ToUpper) And txtMLB.Text = Nothing Then
            txtMLB.Text = MLB
            Call correctplayer()
            txtMLB.BackColor = Color.Blue
            txtMLB.ForeColor = Color.White
        End If
        'Outside Linebacker 2
        If (txtEnterName.Text.ToUpper = OLB2.ToUpper Or txtEnterName.Text.ToUpper = "Shinnick".ToUpper) And txtOLB2.Text = Nothing Then
            txtOLB2.Text = OLB2
            Call correctplayer()
            txtOLB2.BackColor = Color.Blue
            txtOLB2.ForeColor = Color.White
        End If
        'Corner Back 1
        If (txtEnterName.Text.ToUpper = CB1.ToUpper Or txtEnterName.Text.ToUpper = "Boyd".ToUpper) And txtCB1.Text = Nothing Then
            txtCB1.Text = CB1
            Call correctplayer()
            txtCB1.BackColor = Color.Blue
            txtCB1.ForeColor = Color.White
        End If
        'Safety 1
        If (txtEnterName.Text.ToUpper = S1.ToUpper Or txtEnterName.Text.ToUpper = "Logan".ToUpper) And txtS1.Text = Nothing Then
            txtS1.Text = S1
            Call correctplayer()
            txtS1.BackColor = Color.Blue
            txtS1.ForeColor = Color.White
        End If
        'Safety 2
        If (txtEnterName.Text.ToUpper = S2.ToUpper Or txtEnterName.Text.ToUpper = "Volk".ToUpper) And txtS2.Text = Nothing Then
            txtS2.Text = S2
            Call correctplayer()
            txtS2.BackColor = Color.Blue
            txtS2.ForeColor = Color.White
        End If
        'Cornerback 2
        If (txtEnterName.Text.ToUpper = CB2.ToUpper Or txtEnterName.Text.ToUpper = "Lyles".ToUpper) And txtCB2.Text = Nothing Then
            txtCB2.Text = CB2
            Call correctplayer()
            txtCB2.BackColor = Color.Blue
            txtCB2.ForeColor = Color.White
        End If

        ' Runs on every keystroke that passes the gate, match or not, and also at the end of the
        ' nested pass. The Integer is converted to its decimal text.
        lblScore.Text = score
    End Sub

    ''' <summary>
    ''' Shared by every match branch: one point per filled box, then the entry is emptied so the
    ''' next name starts fresh. Emptying it also keeps a single typed text from filling two boxes.
    ''' </summary>
    Sub correctplayer()
        score = score + 1
        txtEnterName.Text = Nothing
        txtEnterName.Focus()
    End Sub
    ''' <summary>
    ''' Each tick removes one from seconds and then formats the remainder. For example, 65 gives 65
    ''' \ 60 = 1 and 65 Mod 60 = 5, and the padding below turns "1:5" into "1:05".
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        seconds -= 1
        Dim minutesLeft As Integer = seconds \ 60
        Dim secondsLeft As Integer = seconds Mod 60
        lblTimer.Text = minutesLeft & ":" & secondsLeft
        ' Only the seconds part is padded, never the minutes, so the label reads like "4:59" or
        ' "0:07".
        If secondsLeft < 10 Then
            lblTimer.Text = minutesLeft & ":" & "0" & secondsLeft
        End If
        ' At zero the full roster is written in and the score is left unchanged. The all-filled
        ' check just below then finds no blank box and stops the timer in this same tick. btnStart
        ' refuses to restart it at zero, so seconds never goes negative.
        If seconds = 0 Then
            txtQB.Text = QB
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
        ' This also stops the clock after the player names all 22 or after Give Up. It does so
        ' only on the tick following that event, and that tick subtracts one more from seconds
        ' first.
        If txtQB.Text <> Nothing And txtFB.Text <> Nothing And _
            txtHB1.Text <> Nothing And txtWR.Text <> Nothing And _
            txtWR2.Text <> Nothing And txtTE.Text <> Nothing And _
            txtLT.Text <> Nothing And txtLG.Text <> Nothing And _
            txtC.Text <> Nothing And txtRG.Text <> Nothing And _
            txtRT.Text <> Nothing And txtDE1.Text <> Nothing And _
            txtDT1.Text <> Nothing And txtDT2.Text <> Nothing And _
            txtDE2.Text <> Nothing And txtOLB1.Text <> Nothing And _
            txtMLB.Text <> Nothing And txtOLB2.Text <> Nothing And _
            txtCB1.Text <> Nothing And txtS1.Text <> Nothing And _
            txtS2.Text <> Nothing And txtCB2.Text <> Nothing Then
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the same reset as the menu item but stays on this form. Stopping the timer first closes
    ''' the TextChanged gate, so nothing typed scores until Start is pressed again. lblScore is set
    ''' directly because it is otherwise refreshed only from TextChanged.
    ''' </summary>
    Private Sub StartOverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartOverToolStripMenuItem.Click
        Timer1.Enabled = False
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
        ' Clearing the entry raises TextChanged, which returns at once because the timer is
        ' already off.
        txtEnterName.Text = Nothing
    End Sub
End Class
