''' <summary>
''' Runs a timed quiz in which the player types names from a fixed 22-name roster into one input
''' box, and each recognised name fills its own position box, turns it blue and adds a point. Start
''' enables Timer1, whose ticks count seconds down from 300 and redraw the m:ss label, and the
''' text-change handler scores only while that timer runs. The form fields score and seconds are
''' shared by the tick handler, the scoring path through correctplayer and the two reset handlers.
''' The clock stops when it reaches zero or when a tick finds every position box filled, and both
''' Give Up and expiry reveal all names without scoring them. The Menu item and Start Over both stop
''' the timer and restore seconds, score, labels, boxes and colours, and the Menu item also shows
''' Form1 and hides this form.
''' </summary>
Public Class Form2

    ''Declaration of variables
    Dim score As Integer = 0

    ''' <summary>
    ''' Remaining count, decremented once per Timer1 tick; 300 matches the "5:00" that the reset
    ''' handlers write to lblTimer, so the two must be changed together.
    ''' </summary>
    Dim seconds As Double = 300

    ''' <summary>
    ''' These constants are what the matching compares against, upper-cased and as a whole string,
    ''' and also what Give Up, expiry and scoring write into the position boxes.
    ''' </summary>
    Const QB As String = "Johnny Unitas"
    Const FB As String = "Alan Ameche"
    Const HB1 As String = "Lenny Moore"
    Const HB2 As String = "L.G. Dupre"
    Const WR As String = "Raymond Berry"
    Const TE As String = "Jim Mutscheller"
    Const LT As String = "Jim Parker"
    Const LG As String = "Art Spinney"
    Const C As String = "Buzz Nutter"
    Const RG As String = "Alex Sandusky"
    Const RT As String = "George Preas"
    Const DE1 As String = "Gino Marchetti"
    Const DT1 As String = "Art Donovan"
    ''' <summary>
    ''' The doubled quotes put literal quote marks into the name, which is why the matching for this
    ''' position also accepts three shorter forms without them.
    ''' </summary>
    Const DT2 As String = "Gene ""Big Daddy"" Lipscomb"
    Const DE2 As String = "Don Joyce"
    Const OLB1 As String = "Bill Pellington"
    Const MLB As String = "Don Shinnick"
    Const OLB2 As String = "Leo Sanford"
    Const CB1 As String = "Carl Taseff"
    Const S1 As String = "Andy Nelson"
    Const S2 As String = "Ray Brown"
    Const CB2 As String = "Milt Davis"

    ''' <summary>
    ''' Focus goes to the input so the player can type at once. Pressing Start again only re-enables
    ''' the timer and does not reset seconds; once the time is up it does nothing until a reset.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        ''Place cursor in textbox
        txtEnterName.Focus()

        ''Start timer
        If seconds > 0 Then Timer1.Enabled = True

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Fills every position box without touching score or colours, so revealed names keep the
    ''' default look while typed ones stay blue. The timer is not stopped here; the next tick finds
    ''' all boxes filled and stops it, and with every box filled no typed name can score.
    ''' </summary>
    Private Sub btnGiveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGiveUp.Click

        ''Display all names in each textbox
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

    ''' <summary>
    ''' Returns to Form1 and then does the same reset as Start Over; because this form is only
    ''' hidden and not closed, the reset values are what the player sees on coming back.
    ''' </summary>
    Private Sub MenuToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolStripMenuItem1.Click

        ''Form1 will toggle when user clicks on the 'Menu' button 
        Form1.Show()

        ''Current form is hidden
        Me.Hide()

        ''Reset timer, score, and textboxes
        Timer1.Enabled = False

        ' The timer was disabled just above, so no tick can decrement this between the reset and
        ' the next Start.
        seconds = 300

        score = 0

        ' Written by hand because the tick handler only rewrites the label after its first
        ' decrement.
        lblTimer.Text = "5:00"
        lblScore.Text = "0"

        txtQB.Text = Nothing
        txtFB.Text = Nothing
        txtHB1.Text = Nothing
        txtHB2.Text = Nothing
        txtWR.Text = Nothing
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
            ' ResetBackColor undoes the blue of a scored box, and setting ForeColor to black
            ' undoes its white text.
            If TypeOf box Is TextBox Then box.ResetBackColor() : box.ForeColor = Color.Black
        Next

        ' Clearing the input fires txtEnterName_TextChanged, which exits at once because the timer
        ' is already off.
        txtEnterName.Text = Nothing

    End Sub

    ''' <summary>
    ''' Ends the whole application, not just this form, so Form1 closes as well.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        ''Closes the program
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Runs on every keystroke and compares the whole upper-cased input with each position's full
    ''' name and its aliases, so a partial entry never matches. For example, typing "unitas" matches
    ''' only on the sixth letter, when "UNITAS" equals "Unitas".ToUpper. Case is ignored, but spaces
    ''' and spelling are not.
    ''' </summary>
    Private Sub txtEnterName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnterName.TextChanged
        ' A name scores only while the clock runs and only into its own empty box, so a name
        ' typed before Start, again, after Give Up or after the time is up scores nothing.
        If Timer1.Enabled = False Then Exit Sub

        ''Checks if the entered name matches a player
        If (txtEnterName.Text.ToUpper = QB.ToUpper Or txtEnterName.Text.ToUpper = "Unitas".ToUpper) And txtQB.Text = Nothing Then
            txtQB.Text = QB
            ' correctplayer clears the input, which re-enters this handler with empty text. That
            ' nested run matches nothing, and the remaining checks in this run also see empty
            ' text, so one entry scores at most once.
            correctplayer() ''Calls procedure for correctplayer
            txtQB.BackColor = Color.Blue
            txtQB.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = FB.ToUpper Or txtEnterName.Text.ToUpper = "Ameche".ToUpper) And txtFB.Text = Nothing Then
            txtFB.Text = FB
            correctplayer()
            txtFB.BackColor = Color.Blue
            txtFB.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = HB1.ToUpper Or txtEnterName.Text.ToUpper = "Moore".ToUpper) And txtHB1.Text = Nothing Then
            txtHB1.Text = HB1
            correctplayer()
            txtHB1.BackColor = Color.Blue
            txtHB1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = HB2.ToUpper Or txtEnterName.Text.ToUpper = "Dupre".ToUpper) And txtHB2.Text = Nothing Then
            txtHB2.Text = HB2
            correctplayer()
            txtHB2.BackColor = Color.Blue
            txtHB2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = WR.ToUpper Or txtEnterName.Text.ToUpper = "Berry".ToUpper) And txtWR.Text = Nothing Then
            txtWR.Text = WR
            correctplayer()
            txtWR.BackColor = Color.Blue
            txtWR.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = TE.ToUpper Or txtEnterName.Text.ToUpper = "Mutscheller".ToUpper) And txtTE.Text = Nothing Then
            txtTE.Text = TE
            correctplayer()
            txtTE.BackColor = Color.Blue
            txtTE.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = LT.ToUpper Or txtEnterName.Text.ToUpper = "Parker".ToUpper) And txtLT.Text = Nothing Then
            txtLT.Text = LT
            correctplayer()
            txtLT.BackColor = Color.Blue
            txtLT.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = LG.ToUpper Or txtEnterName.Text.ToUpper = "Spinney".ToUpper) And txtLG.Text = Nothing Then
            txtLG.Text = LG
            correctplayer()
            txtLG.BackColor = Color.Blue
            txtLG.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = C.ToUpper Or txtEnterName.Text.ToUpper = "Nutter".ToUpper) And txtC.Text = Nothing Then
            txtC.Text = C
            correctplayer()
            txtC.BackColor = Color.Blue
            txtC.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = RG.ToUpper Or txtEnterName.Text.ToUpper = "Sandusky".ToUpper) And txtRG.Text = Nothing Then
            txtRG.Text = RG
            correctplayer()
            txtRG.BackColor = Color.Blue
            txtRG.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = RT.ToUpper Or txtEnterName.Text.ToUpper = "Preas".ToUpper) And txtRT.Text = Nothing Then
            txtRT.Text = RT
            correctplayer()
            txtRT.BackColor = Color.Blue
            txtRT.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = DE1.ToUpper Or txtEnterName.Text.ToUpper = "Marchetti".ToUpper) And txtDE1.Text = Nothing Then
            txtDE1.Text = DE1
            correctplayer()
            txtDE1.BackColor = Color.Blue
            txtDE1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = DT1.ToUpper Or txtEnterName.Text.ToUpper = "Donovan".ToUpper) And txtDT1.Text = Nothing Then
            txtDT1.Text = DT1
            correctplayer()
            txtDT1.BackColor = Color.Blue
            txtDT1.ForeColor = Color.White
        End If

        ' Four accepted forms for this position, because the full constant contains quote marks
        ' the player is unlikely to type.
        If (txtEnterName.Text.ToUpper = DT2.ToUpper Or txtEnterName.Text.ToUpper = "Lipscomb".ToUpper _
            Or txtEnterName.Text.ToUpper = "Big Daddy".ToUpper Or txtEnterName.Text.ToUpper = "Gene Lipscomb".ToUpper) And txtDT2.Text = Nothing Then
            txtDT2.Text = DT2
            correctplayer()
            txtDT2.BackColor = Color.Blue
            txtDT2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = DE2.ToUpper Or txtEnterName.Text.ToUpper = "Joyce".ToUpper) And txtDE2.Text = Nothing Then
            txtDE2.Text = DE2
            correctplayer()
            txtDE2.BackColor = Color.Blue
            txtDE2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = OLB1.ToUpper Or txtEnterName.Text.ToUpper = "Pellington".ToUpper) And txtOLB1.Text = Nothing Then
            txtOLB1.Text = OLB1
            correctplayer()
            txtOLB1.BackColor = Color.Blue
            txtOLB1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = MLB.ToUpper Or txtEnterName.Text.ToUpper = "Shinnick".ToUpper) And txtMLB.Text = Nothing Then
            txtMLB.Text = MLB
            correctplayer()
            txtMLB.BackColor = Color.Blue
            txtMLB.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = OLB2.ToUpper Or txtEnterName.Text.ToUpper = "Sanford".ToUpper) And txtOLB2.Text = Nothing Then
            txtOLB2.Text = OLB2
            correctplayer()
            txtOLB2.BackColor = Color.Blue
            txtOLB2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = CB1.ToUpper Or txtEnterName.Text.ToUpper = "Taseff".ToUpper) And txtCB1.Text = Nothing Then
            txtCB1.Text = CB1
            correctplayer()
            txtCB1.BackColor = Color.Blue
            txtCB1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = S1.ToUpper Or txtEnterName.Text.ToUpper = "Nelson".ToUpper) And txtS1.Text = Nothing Then
            txtS1.Text = S1
            correctplayer()
            txtS1.BackColor = Color.Blue
            txtS1.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = S2.ToUpper Or txtEnterName.Text.ToUpper = "Brown".ToUpper) And txtS2.Text = Nothing Then
            txtS2.Text = S2
            correctplayer()
            txtS2.BackColor = Color.Blue
            txtS2.ForeColor = Color.White
        End If

        If (txtEnterName.Text.ToUpper = CB2.ToUpper Or txtEnterName.Text.ToUpper = "Davis".ToUpper) And txtCB2.Text = Nothing Then
            txtCB2.Text = CB2
            correctplayer()
            txtCB2.BackColor = Color.Blue
            txtCB2.ForeColor = Color.White
        End If

        ''Display score on form
        lblScore.Text = score

    End Sub

    ''' <summary>
    ''' Every matching block calls this after filling its box. It adds the point, then empties and
    ''' refocuses the input for the next name; the emptying fires txtEnterName_TextChanged again
    ''' before this returns.
    ''' </summary>
    Public Sub correctplayer()

        score += 1

        ''Clear textbox if name was entered and matches name in list
        txtEnterName.Text = Nothing

        ''Cursor is in textbox
        txtEnterName.Focus()


    End Sub

    ''' <summary>
    ''' Each tick decrements before formatting, so the first tick from a full 300 shows 4:59.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ''Program will count down 
        seconds -= 1

        Dim minutes As Integer = 0

        Dim sec As Integer = 0

        ' Integer division of the remaining count; for example, 65 gives minutes 1 and sec 5,
        ' first written as "1:5" and then padded below to "1:05".
        minutes = seconds \ 60

        sec = seconds Mod 60

        lblTimer.Text = minutes & ":" & sec

        ' Pads single-digit seconds; with 0 remaining this produces "0:00".
        If sec < 10 Then
            lblTimer.Text = minutes & ":" & "0" & sec
        End If

        ''Time is expired and all names will display
        If seconds = 0 Then
            ' Stopping the timer first means no further tick runs and txtEnterName_TextChanged
            ' exits, so the names revealed below score nothing and the earned score stays as it
            ' is.
            Timer1.Enabled = False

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

        ''If every position is filled, the timer will stop
        If txtQB.Text <> Nothing And txtFB.Text <> Nothing Then
            ' All 22 boxes must be non-empty to stop the clock, whether they were filled by
            ' scoring, Give Up or expiry. Since this runs only on a tick, the last correct name
            ' still lets one more decrement happen before the timer stops.
            If txtHB1.Text <> Nothing And txtHB2.Text <> Nothing Then
                If txtWR.Text <> Nothing And txtTE.Text <> Nothing Then
                    If txtLT.Text <> Nothing And txtLG.Text <> Nothing Then
                        If txtC.Text <> Nothing Then
                            If txtRG.Text <> Nothing And txtRT.Text <> Nothing Then
                                If txtDE1.Text <> Nothing And txtDT1.Text <> Nothing Then
                                    If txtDT2.Text <> Nothing And txtDE2.Text <> Nothing Then
                                        If txtOLB1.Text <> Nothing And txtMLB.Text <> Nothing Then
                                            If txtOLB2.Text <> Nothing And txtCB1.Text <> Nothing Then
                                                If txtS1.Text <> Nothing And txtS2.Text <> Nothing Then
                                                    If txtCB2.Text <> Nothing Then

                                                        ' Seconds is still above zero here, so Start can
                                                        ' re-enable the timer, and the next tick stops it
                                                        ' again after one more decrement.
                                                        Timer1.Enabled = False

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same reset as the Menu item, but the form stays visible.
    ''' </summary>
    Private Sub StartOverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartOverToolStripMenuItem.Click

        ''Reset timer, score, and textboxes
        Timer1.Enabled = False

        ' Same values as the Menu reset; seconds and the "5:00" label below must stay in step.
        seconds = 300

        score = 0

        lblTimer.Text = "5:00"
        lblScore.Text = "0"

        txtQB.Text = Nothing
        txtFB.Text = Nothing
        txtHB1.Text = Nothing
        txtHB2.Text = Nothing
        txtWR.Text = Nothing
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
            ' Only controls held directly in the form's Controls collection are visited. The input
            ' box is also a TextBox and gets the same reset.
            If TypeOf box Is TextBox Then box.ResetBackColor() : box.ForeColor = Color.Black
        Next
        ' Fires txtEnterName_TextChanged, which returns immediately because the timer was disabled
        ' at the top.
        txtEnterName.Text = Nothing

    End Sub
End Class
