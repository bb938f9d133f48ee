' Runs a can-shooting game on one form. A timer hides all twelve can pictures on each tick and
' shows one of them at random. Clicking a visible can lowers the count held as text in lblAnswer
' and swaps in an explosion picture. When the count reaches zero, the click handler raises the
' timer interval to hold back ticks, asks whether to restart, and lowers the interval again. Menu
' items set the colours and the tick interval, buttons swap the weapon picture, pause, resume or
' show every can, and a second timer cycles a six-frame animation while intBlood is odd.
Option Explicit On 

Public Class frmFinal

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmFinal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' End ends the whole process at once, so no further code in this form runs after it.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        End
    End Sub

    Private Sub mnuInstruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInstruction.Click
        MessageBox.Show("This is a simple shooting game.  Place your cursor over a can and click to destroy it! There are also some small things to find, so use the pause button and look around.")
    End Sub

    ''' <summary>
    ''' Each colour item gives picBlood and the cheat button's text the same colour as the form,
    ''' which hides that text against the background; lblShoot stays gold except on the yellow
    ''' scheme, where it turns blue.
    ''' </summary>
    Private Sub mnuBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBlue.Click
        Me.BackColor = Color.Blue
        Me.lblShoot.ForeColor = Color.Gold
        Me.picBlood.ForeColor = Color.Blue
        Me.btnCheat.ForeColor = Color.Blue
    End Sub

    Private Sub mnuRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRed.Click
        Me.BackColor = Color.Red
        Me.lblShoot.ForeColor = Color.Gold
        Me.picBlood.ForeColor = Color.Red
        Me.btnCheat.ForeColor = Color.Red
    End Sub

    Private Sub mnuYellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuYellow.Click
        Me.BackColor = Color.Yellow
        Me.lblShoot.ForeColor = Color.Blue
        Me.picBlood.ForeColor = Color.Yellow
        Me.btnCheat.ForeColor = Color.Yellow
    End Sub

    Private Sub mnuGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGreen.Click
        Me.BackColor = Color.Green
        Me.lblShoot.ForeColor = Color.Gold
        Me.picBlood.ForeColor = Color.Green
        Me.btnCheat.ForeColor = Color.Green
    End Sub

    Private Sub btnMagnums_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMagnums.Click
        ' Image.FromFile reads a path relative to the working directory and throws if the file is
        ' not there; the weapon buttons only change picWeapon.
        Me.picWeapon.Image = Image.FromFile("Pistols.bmp")
    End Sub

    ''' <summary>
    ''' The count goes back to 12 and the black scheme and default pictures return. intBlood is left
    ''' alone, so if the animation is on, tmrBlood refills picBlood on its next tick.
    ''' </summary>
    Private Sub mnuReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReset.Click
        Me.BackColor = Color.Black
        Me.lblShoot.ForeColor = Color.Gold
        Me.picBlood.ForeColor = Color.Black
        Me.lblAnswer.Text = 12
        Me.picBlood.Image = Nothing
        Me.btnCheat.ForeColor = Color.Black
        Me.picBlood.BackColor = Color.Transparent
        Me.picShelf.Image = Image.FromFile("Shelf.bmp")
        Me.picWeapon.Image = Image.FromFile("slingshot.jpg")
    End Sub

    Private Sub btnCrossbow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrossbow.Click
        Me.picWeapon.Image = Image.FromFile("Crossbows.bmp")
    End Sub

    Private Sub btnMiniguns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMiniguns.Click
        Me.picWeapon.Image = Image.FromFile("Miniguns.bmp")
    End Sub

    Private Sub btnMP5s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMP5s.Click
        Me.picWeapon.Image = Image.FromFile("MP5s.bmp")
    End Sub

    Private Sub tmrTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTimer.Tick
        ' Every tick reloads all twelve images, which also replaces any explosion picture from
        ' the last hit. The pictures they replace are let go first.
        For Each can As PictureBox In New PictureBox() {pic1, pic2, pic3, pic4, pic5, pic6, pic7, pic8, pic9, pic10, pic11, pic12}
            If can.Image IsNot Nothing Then can.Image.Dispose()
        Next
        ' Only the file each slot shows is fixed here; it has no effect on which slot is picked
        ' below.
        Me.pic1.Image = Image.FromFile("popcan2.bmp")
        Me.pic2.Image = Image.FromFile("popcan1.bmp")
        Me.pic3.Image = Image.FromFile("diet.bmp")
        Me.pic4.Image = Image.FromFile("diet.bmp")
        Me.pic5.Image = Image.FromFile("diet.bmp")
        Me.pic6.Image = Image.FromFile("popcan2.bmp")
        Me.pic7.Image = Image.FromFile("reg.bmp")
        Me.pic8.Image = Image.FromFile("reg.bmp")
        Me.pic9.Image = Image.FromFile("popcan1.bmp")
        Me.pic10.Image = Image.FromFile("diet.bmp")
        Me.pic11.Image = Image.FromFile("reg.bmp")
        Me.pic12.Image = Image.FromFile("diet.bmp")
        ' Hiding every can first means the loop below leaves exactly one showing, even after the
        ' cheat button made all twelve visible.
        Me.pic1.Visible = False
        Me.pic2.Visible = False
        Me.pic3.Visible = False
        Me.pic4.Visible = False
        Me.pic5.Visible = False
        Me.pic6.Visible = False
        Me.pic7.Visible = False
        Me.pic8.Visible = False
        Me.pic9.Visible = False
        Me.pic10.Visible = False
        Me.pic11.Visible = False
        Me.pic12.Visible = False
        Dim intItem As Integer
        ' Randomize reseeds Rnd from the system timer on each tick.
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so the draw runs from 1 to 15; 13,
        ' 14 and 15 match no branch and fail the Until test, so the loop draws again. For example,
        ' Rnd 0.9 gives Int(13.5) + 1 = 14, and the loop repeats.
        Do   'This repeats until the loop has executed intItem at least once, desired behavior. 
            intItem = CInt(Int(Rnd() * 15) + 1) 'Picks a number between 1 and 15 and puts it in intItem.
            If intItem = 1 Then   'If intItem equals 1, then make pic1 visible, etc...
                Me.pic1.Visible = True
            ElseIf intItem = 2 Then
                Me.pic2.Visible = True
            ElseIf intItem = 3 Then
                Me.pic3.Visible = True
            ElseIf intItem = 4 Then
                Me.pic4.Visible = True
            ElseIf intItem = 5 Then
                Me.pic5.Visible = True
            ElseIf intItem = 6 Then
                Me.pic6.Visible = True
            ElseIf intItem = 7 Then
                Me.pic7.Visible = True
            ElseIf intItem = 8 Then
                Me.pic8.Visible = True
            ElseIf intItem = 9 Then
                Me.pic9.Visible = True
            ElseIf intItem = 10 Then
                Me.pic10.Visible = True
            ElseIf intItem = 11 Then
                Me.pic11.Visible = True
            ElseIf intItem = 12 Then
                Me.pic12.Visible = True
            End If
        Loop Until intItem <= 12 And intItem >= 1 'This makes it repeat until it happens within the range this provides
    End Sub

    Private Sub mnuBlood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBlood.Click
        Me.btnCheat.ForeColor = Color.Transparent
        Me.btnCheat.BackColor = Color.Transparent
        intBlood = intBlood + 1
    End Sub
    ''' <summary>
    ''' Shared by all twelve cans; sender is the PictureBox that was clicked.
    ''' </summary>
    Private Sub picture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1.Click, pic10.Click, pic11.Click, pic12.Click, pic2.Click, pic3.Click, pic4.Click, pic5.Click, pic6.Click, pic7.Click, pic8.Click, pic9.Click
        Dim DialogValue As DialogResult
        Dim DialogValue2 As DialogResult
        Dim pic As PictureBox = CType(sender, PictureBox)
        If pic.Visible = True Then 'IF the picture that is clicked is visible...
            Me.lblAnswer.Text = CStr(CDbl(Me.lblAnswer.Text) - 1) 'Lose one can...
            ' The explosion picture stays in place until the next tick reloads the can images.
            pic.Image = Image.FromFile("smallexplo.bmp")
        End If

        ' This test runs on every click, including clicks on hidden cans, so the game-over prompt
        ' appears whenever the count reads zero.
        If CDbl(Me.lblAnswer.Text) = 0 Then 'IF lblAnswer is 0 THEN game is over
            ' Adding 1200000 ms puts the next tick about twenty minutes away; at level 1 the
            ' interval becomes 1200800. The timer keeps running.
            Me.tmrTimer.Interval = Me.tmrTimer.Interval + 1200000 'Stopping the program
            DialogValue = MessageBox.Show("Restart?", "Game Over", MessageBoxButtons.YesNo)
        End If

        ' DialogValue holds DialogResult.None when no prompt was shown, so neither this branch nor
        ' the No branch runs.
        If DialogValue = DialogResult.Yes Then
            ' Taking away the same amount restores the level's interval, for example 1200800 -
            ' 1200000 = 800.
            Me.tmrTimer.Interval = Me.tmrTimer.Interval - 1200000 'Restarting the program
            Me.lblAnswer.Text = 12
        End If

        If DialogValue = DialogResult.No Then
            DialogValue2 = MessageBox.Show("Would you like to end the program?", "End?", MessageBoxButtons.YesNo)
        End If

        ' DialogValue2 is also None unless the second prompt was shown.
        If DialogValue2 = DialogResult.Yes Then
            End
        End If

        ' Declining to end restarts the game exactly as answering Yes to Restart does.
        If DialogValue2 = DialogResult.No Then
            Me.tmrTimer.Interval = Me.tmrTimer.Interval - 1200000 'Restarting the program
            Me.lblAnswer.Text = 12
        End If
    End Sub

    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click
        ' Static keeps the click count between calls for the life of the form; nothing resets it.
        Static intPauseCount As Int32 = 0
        Dim DialogValue As DialogResult

        ' With the timer stopped, the can that is showing stays put until btnResume_Click starts
        ' the timer again.
        Me.tmrTimer.Stop()
        intPauseCount = intPauseCount + 1

        ' Only the fourth click does this; it adds five cans to the count, so 12 becomes 17.
        If intPauseCount = 4 Then
            MessageBox.Show("Quit Clicking Pause!", "Cheater!", MessageBoxButtons.OK)
            Me.lblAnswer.Text = CStr(CDbl(Me.lblAnswer.Text) + 5)
        End If

        ' Only the sixth click shows this box, and all three of its buttons lead to End. On every
        ' other click DialogValue stays None, so the checks below do nothing.
        If intPauseCount = 6 Then
            DialogValue = MessageBox.Show("Alright Punk, Thats It!", "I Own You", MessageBoxButtons.AbortRetryIgnore)
        End If

        If DialogValue = DialogResult.Abort Then
            End
        End If

        If DialogValue = DialogResult.Retry Then
            MessageBox.Show("I Still Own You!", "Punk!", MessageBoxButtons.OK)
            End
        End If

        If DialogValue = DialogResult.Ignore Then
            MessageBox.Show("Ha Ha, Nice Try", "JerkWad!", MessageBoxButtons.OK)
            End
        End If

    End Sub

    Private Sub btnResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResume.Click
        Me.tmrTimer.Start()
    End Sub
    ''' <summary>
    ''' Counts clicks on mnuBlood; tmrBlood animates only while this is odd, so each click turns the
    ''' animation on or off.
    ''' </summary>
    Dim intBlood As Integer = 0
    Private Sub tmrBlood_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrBlood.Tick
        If intBlood Mod 2 = 1 Then
            ' The bound 5 gives six elements, indexed 0 to 5.
            Dim astrImages(5) As String

            astrImages(0) = "Figure28.bmp"
            astrImages(1) = "Figure29.bmp"
            astrImages(2) = "Figure30.bmp"
            astrImages(3) = "Figure31.bmp"
            astrImages(4) = "Figure32.bmp"
            astrImages(5) = "Figure33.bmp"
            ' Static keeps the frame index while the animation is off, so turning it back on
            ' resumes from the same frame.
            Static intCurrent As Integer = 0
            ' The previous frame is disposed before the next one is loaded, so bitmaps do not pile
            ' up on each tick.
            If picBlood.Image IsNot Nothing Then picBlood.Image.Dispose()
            picBlood.Image = Image.FromFile(astrImages(intCurrent))
            ' Mod 6 wraps the index from 5 back to 0.
            intCurrent = (intCurrent + 1) Mod 6

        End If
    End Sub

    ''' <summary>
    ''' Each level sets the tick interval in milliseconds, from Practice at 1200 down to Insane at
    ''' 200; a shorter interval moves the can more often.
    ''' </summary>
    Private Sub mnuLevel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLevel1.Click
        Me.tmrTimer.Interval = 800
    End Sub

    Private Sub mnuLevel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLevel2.Click
        Me.tmrTimer.Interval = 600
    End Sub

    Private Sub mnuLevel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLevel3.Click
        Me.tmrTimer.Interval = 450
    End Sub

    Private Sub mnuLevel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLevel4.Click
        Me.tmrTimer.Interval = 320
    End Sub

    Private Sub mnuInsane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsane.Click
        Me.tmrTimer.Interval = 200
    End Sub

    Private Sub mnuPractice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPractice.Click
        Me.tmrTimer.Interval = 1200
    End Sub

    ''' <summary>
    ''' The count becomes 700 and all twelve cans show until the next tick hides all but one.
    ''' </summary>
    Private Sub btnCheat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheat.Click
        MessageBox.Show("Congratulations, you found the cheat button!", "Yay!", MessageBoxButtons.OK)
        Me.picShelf.Image = Image.FromFile("Cheat.bmp")
        Me.lblAnswer.Text = 700
        Me.pic1.Visible = True
        Me.pic2.Visible = True
        Me.pic3.Visible = True
        Me.pic4.Visible = True
        Me.pic5.Visible = True
        Me.pic6.Visible = True
        Me.pic7.Visible = True
        Me.pic8.Visible = True
        Me.pic9.Visible = True
        Me.pic10.Visible = True
        Me.pic11.Visible = True
        Me.pic12.Visible = True
    End Sub

    Private Sub picBlood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBlood.Click

    End Sub
End Class
