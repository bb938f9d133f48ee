''' <summary>
''' Checks the can-shooting form frmFinal, which runs in-process through Ui.Start. The tests click
''' its buttons and menus, call tmrTimer_Tick by name, and raise Click on the can pictures. Tick
''' stands for one timer tick and returns the single can left visible, which the shooting tests then
''' click. lblAnswer holds the number of cans left, and tests write it directly to reach zero
''' quickly. Anything that ends the program runs through Ui.Ending as Child steps against
''' ObveVan.exe, and the written dialog messages come back as text to check.
''' </summary>
Public Class CansTests

    Private Shared Function Cans(ByVal game As ObveVan.frmFinal) As PictureBox()
        ' The twelve cans in picture order; Tick and the visibility checks treat them as one set.
        Return {game.pic1, game.pic2, game.pic3, game.pic4, game.pic5, game.pic6, game.pic7, game.pic8, game.pic9, game.pic10, game.pic11, game.pic12}
    End Function

    Private Shared Sub InGame(ByVal check As Action(Of ObveVan.frmFinal))
        Ui.Start(GetType(ObveVan.frmFinal).Assembly, Sub(main) check(DirectCast(main, ObveVan.frmFinal)))
    End Sub

    ''' <summary>Lets one can pop up, as a tick of the running game does, and returns it.</summary>
    Private Shared Function Tick(ByVal game As ObveVan.frmFinal) As PictureBox
        ' Single fails unless exactly one can is visible after the tick, so each tick must also
        ' hide the can shown before.
        Ui.Handler(game, "tmrTimer_Tick")
        Return Cans(game).Single(Function(c) c.Visible)
    End Function

    <Fact>
    Sub StartShowsShelfWithTwelveCans()
        InGame(Sub(game)
                   ' The count starts at 12, one for each can.
                   Assert.Equal("12", game.lblAnswer.Text)
                   Assert.NotNull(game.picShelf.Image)
                   Assert.All(Cans(game), Sub(c) Assert.False(c.Visible))
               End Sub)
    End Sub

    <Fact>
    Sub StartPopsOneCanPerTickAndPauseStopsThem()
        InGame(Sub(game)
                   ' The timer stays off until Resume is clicked.
                   Assert.False(game.tmrTimer.Enabled)
                   game.btnResume.PerformClick()
                   Assert.True(game.tmrTimer.Enabled)
                   Dim shown As New HashSet(Of PictureBox)
                   ' Sixty ticks over twelve cans must show more than six different cans, so the
                   ' can that pops changes between ticks.
                   For pop = 1 To 60
                       shown.Add(Tick(game))
                   Next
                   Assert.True(shown.Count > 6)
                   game.btnPause.PerformClick()
                   Assert.False(game.tmrTimer.Enabled)
                   game.btnResume.PerformClick()
                   Assert.True(game.tmrTimer.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub ShootingVisibleCanCountsDownAndZeroAsksToRestart()
        InGame(Sub(game)
                   ' Level 3 sets the interval to 450, and the restart checks below expect that
                   ' value to survive a restart.
                   game.mnuLevel3.PerformClick()
                   Dim can = Tick(game)
                   Dim hidden = Cans(game).First(Function(c) Not c.Visible)
                   ' Clicking a can that isn't showing leaves the count at 12.
                   Ui.Raise(hidden, "Click")
                   Assert.Equal("12", game.lblAnswer.Text)
                   Dim before = can.Image
                   ' Hitting the visible can counts down to 11 and swaps its picture.
                   Ui.Raise(can, "Click")
                   Assert.Equal("11", game.lblAnswer.Text)
                   Assert.NotSame(before, can.Image)

                   ' Replies are used in order: Yes to the first Restart?, No to the second, then
                   ' No to the end-program question that follows it.
                   Using answers As New Dialogs("Yes", "No", "No")
                       ' With the count at 1, the next hit reaches zero, which asks Restart?.
                       game.lblAnswer.Text = "1"
                       Ui.Raise(Tick(game), "Click")
                       ' Yes puts the count back to 12 and keeps the 450 interval.
                       Assert.Equal({"12", "450"}, {game.lblAnswer.Text, CStr(game.tmrTimer.Interval)})
                       game.lblAnswer.Text = "1"
                       Ui.Raise(Tick(game), "Click")
                       ' Answering No to Restart? and then No to ending also leaves the game at 12
                       ' cans and 450.
                       Assert.Equal({"12", "450"}, {game.lblAnswer.Text, CStr(game.tmrTimer.Interval)})
                       Assert.Equal({"Restart?", "Restart?", "Would you like to end the program?"}, answers.Texts)
                   End Using
               End Sub)
        ' Same path in a child process: the count is set to 1, pic5 is made visible and clicked,
        ' then No answers Restart? and Yes ends the program; the child writes both messages.
        Dim said = Ui.Ending("ObveVan.exe", "lblAnswer.Text=1", "pic5.Visible=True", "pic5.Click", "=No", "=Yes")
        Assert.Equal("Restart?" & Environment.NewLine & "Would you like to end the program?", said.Trim())
    End Sub

    <Fact>
    Sub LevelsSetTheSpeed()
        InGame(Sub(game)
                   Dim speeds As New List(Of Integer)
                   ' Levels are clicked from slowest to fastest, and each one sets the timer's
                   ' Interval.
                   For Each level In {game.mnuPractice, game.mnuLevel1, game.mnuLevel2, game.mnuLevel3, game.mnuLevel4, game.mnuInsane}
                       level.PerformClick()
                       speeds.Add(game.tmrTimer.Interval)
                   Next
                   ' The interval runs from 1200 for Practice down to 200 for Insane.
                   Assert.Equal({1200, 800, 600, 450, 320, 200}, speeds)
               End Sub)
    End Sub

    <Fact>
    Sub WeaponsShowTheirPicture()
        InGame(Sub(game)
                   For Each weapon In {game.btnMagnums, game.btnCrossbow, game.btnMiniguns, game.btnMP5s}
                       Dim before = game.picWeapon.Image
                       weapon.PerformClick()
                       Assert.NotNull(game.picWeapon.Image)
                       ' Each weapon must replace the picture left by the one before.
                       Assert.NotSame(before, game.picWeapon.Image)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub BackgroundsColourWindowAndHiddenButtonAndResetPutsBackBlack()
        InGame(Sub(game)
                   For Each choice In {Tuple.Create(game.mnuBlue, Color.Blue), Tuple.Create(game.mnuRed, Color.Red),
                                       Tuple.Create(game.mnuYellow, Color.Yellow), Tuple.Create(game.mnuGreen, Color.Green)}
                       choice.Item1.PerformClick()
                       Assert.Equal(choice.Item2, game.BackColor)
                       ' btnCheat's text takes the background colour, so it can't be seen against
                       ' the window.
                       Assert.Equal(choice.Item2, game.btnCheat.ForeColor)
                   Next
                   ' The weapon and the count are changed first, so Reset has something to put
                   ' back.
                   game.btnCrossbow.PerformClick()
                   game.lblAnswer.Text = "3"
                   Dim shelf = game.picShelf.Image
                   Dim weapon = game.picWeapon.Image
                   game.mnuReset.PerformClick()
                   ' Reset turns both colours back to black, the count back to 12, and both
                   ' pictures to new images.
                   Assert.Equal({Color.Black, Color.Black}, {game.BackColor, game.btnCheat.ForeColor})
                   Assert.Equal("12", game.lblAnswer.Text)
                   Assert.NotSame(shelf, game.picShelf.Image)
                   Assert.NotSame(weapon, game.picWeapon.Image)
               End Sub)
    End Sub

    <Fact>
    Sub FourthPauseAddsFiveCansAndSixthEndsProgram()
        InGame(Sub(game)
                   ' The count of 7 plus the five cans the fourth pause adds gives the 12 checked
                   ' below.
                   game.lblAnswer.Text = "7"
                   Using answers As New Dialogs()
                       ' Of these five pauses only one opens a dialog, and none of them ends the
                       ' program.
                       For pause = 1 To 5
                           game.btnPause.PerformClick()
                       Next
                       Assert.Equal({"Quit Clicking Pause!"}, answers.Texts)
                   End Using
                   Assert.Equal("12", game.lblAnswer.Text)
               End Sub)
        ' Six pause steps reach the ending. OK answers the warning, and the second reply chooses
        ' which of the three closing messages the child writes last.
        Dim pauses = Enumerable.Repeat("btnPause_Click", 6)
        Assert.EndsWith("Alright Punk, Thats It!", Ui.Ending("ObveVan.exe", pauses.Concat({"=OK", "=Abort"}).ToArray()).Trim())
        Assert.EndsWith("I Still Own You!", Ui.Ending("ObveVan.exe", pauses.Concat({"=OK", "=Retry"}).ToArray()).Trim())
        Assert.EndsWith("Ha Ha, Nice Try", Ui.Ending("ObveVan.exe", pauses.Concat({"=OK", "=Ignore"}).ToArray()).Trim())
    End Sub

    <Fact>
    Sub CheatButtonShowsEveryCanAtSevenHundredAndBloodAnimates()
        InGame(Sub(game)
                   Dim shelf = game.picShelf.Image
                   Using answers As New Dialogs()
                       ' The cheat announces itself, sets the count to 700, swaps the shelf
                       ' picture and shows every can.
                       game.btnCheat.PerformClick()
                       Assert.Equal({"Congratulations, you found the cheat button!"}, answers.Texts)
                   End Using
                   Assert.NotSame(shelf, game.picShelf.Image)
                   Assert.Equal("700", game.lblAnswer.Text)
                   Assert.All(Cans(game), Sub(c) Assert.True(c.Visible))

                   Assert.Null(game.picBlood.Image)
                   game.mnuBlood.PerformClick()
                   ' mnuBlood toggles the animation: while it is on, an image appears and changes
                   ' between pumps; after a second click it holds still.
                   Ui.Pump(300)
                   Dim frame = game.picBlood.Image
                   Assert.NotNull(frame)
                   Ui.Pump(300)
                   Assert.NotSame(frame, game.picBlood.Image)
                   game.mnuBlood.PerformClick()
                   frame = game.picBlood.Image
                   Ui.Pump(300)
                   Assert.Same(frame, game.picBlood.Image)
               End Sub)
    End Sub

    <Fact>
    Sub InstructionsShowItsTextAndExitEndsProgram()
        InGame(Sub(game)
                   Using answers As New Dialogs()
                       game.mnuInstruction.PerformClick()
                       ' Only the opening sentence of the instructions is checked.
                       Assert.StartsWith("This is a simple shooting game.", answers.Texts.Single())
                   End Using
               End Sub)
        ' Exit runs only in a child process, as its single step.
        Ui.Ending("ObveVan.exe", "mnuExit_Click")
    End Sub
End Class
