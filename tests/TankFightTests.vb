''' <summary>
''' Plays the two-player tank game in two ways. OnMainScreen opens the TankFight form in this
''' process after resetting Passer's static firstTime field, and Dialogs answers the start questions
''' with Ann in Red and Bob in Blue. Duel runs TankFight.exe through Ui.Ending instead and sends
''' real key presses with Hold. Its last four output lines are readings of the name and score
''' labels. Shown joins the same four labels for the in-process tests, so both kinds of test compare
''' strings like Ann 1 Bob 0.
''' </summary>
Public Class TankFightTests

    ''' <summary>
    ''' Opens the main screen as at the program's start, answering its questions with Ann in red and
    ''' Bob in blue, and hands it on with the questions asked.
    ''' </summary>
    Private Shared Sub OnMainScreen(ByVal check As Action(Of TankFight.TankFight, List(Of String)))
        ' Putting the static firstTime back to True returns the program to its start state before
        ' the form is opened.
        GetType(TankFight.Passer).GetField("firstTime", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static).SetValue(Nothing, True)
        Ui.Run(Sub()
                   Dim main As New TankFight.TankFight
                   ' The Dialogs object is created before Show so the questions Show raises are
                   ' answered. Its Texts are still read after Dispose.
                   Dim answers As New Dialogs("Ann", "Red", "Bob", "Blue")
                   main.Show()
                   answers.Dispose()
                   check(main, answers.Texts)
               End Sub)
    End Sub

    ''' <summary>Holds keys on the X display for a while, as players would, then lets them go.</summary>
    Private Shared Sub Hold(ByVal keys As String, ByVal milliseconds As Integer)
        ' WaitForExit makes sure the keys are down before the sleep starts timing the hold; the
        ' 100 ms after release leaves a gap before the next step.
        Diagnostics.Process.Start("xdotool", "keydown " & keys).WaitForExit()
        Threading.Thread.Sleep(milliseconds)
        Diagnostics.Process.Start("xdotool", "keyup " & keys).WaitForExit()
        Threading.Thread.Sleep(100)
    End Sub

    ''' <summary>
    ''' Runs the program in the child: Ann in red and Bob in blue open the Fight Field, play acts on
    ''' it, and back on the main screen its names and scores are read. Returns what the dialogs said
    ''' and that line. A "?" step waits for play's word.
    ''' </summary>
    Private Shared Function Duel(ByVal play As Action(Of IO.TextWriter), ParamArray afterPlay() As String) As String()
        ' The steps answer the four questions, click Fight, wait for ready, run afterPlay, read
        ' the four labels and exit; the output is then split into lines.
        Dim said = Ui.Ending("TankFight.exe", play, {"=Ann", "=Red", "=Bob", "=Blue", "btnFight_Click", "!ready"}.Concat(afterPlay).Concat(
                             {"#lblP1", "#lblScore1", "#lblP2", "#lblScore2", "mnuExit_Click"}).ToArray()).Trim().Split({Environment.NewLine}, StringSplitOptions.None)
        ' The last four lines are the label readings, for example Ann, 1, Bob, 0 joined as Ann 1
        ' Bob 0; everything before them is the dialogs' text.
        Return {String.Join(Environment.NewLine, said.Take(said.Length - 4)), String.Join(" ", said.Skip(said.Length - 4))}
    End Function

    <Fact>
    Sub ShotThatReachesTheOtherTankScoresAndShowsMainScreen()
        ' Up fires Ann's shot and s fires Bob's; from the starting positions either shot hits.
        Dim up = Duel(Sub(signal) Hold("Up", 400))
        ' The hit message uses one of four verbs between the shooter and the target, spelled as
        ' the program prints them.
        Assert.Matches("Ann (complety pwns|gives|shows|takes) Bob", up(0))
        Assert.Equal("Ann 1 Bob 0", up(1))
        Dim down = Duel(Sub(signal) Hold("s", 400))
        Assert.Matches("Bob (complety pwns|gives|shows|takes) Ann", down(0))
        Assert.Equal("Ann 0 Bob 1", down(1))
    End Sub

    <Fact>
    Sub KeysMoveTanksAlongTheFieldToItsEdges()
        ' Held long enough, both tanks stop at the same edge, lined up again for a hit.
        Dim left = Duel(Sub(signal)
                            ' Left and a together move both tanks to the same edge, where Ann's Up
                            ' shot still hits; Right and d then do the same for Bob's s.
                            Hold("Left a", 1500)
                            Hold("Up", 400)
                        End Sub)
        Assert.Equal("Ann 1 Bob 0", left(1))
        Dim right = Duel(Sub(signal)
                             Hold("Right d", 1500)
                             Hold("s", 400)
                         End Sub)
        Assert.Equal("Ann 0 Bob 1", right(1))
    End Sub

    <Fact>
    Sub ShotThatMissesLeavesTheFieldAndClosingTheFieldRunsAway()
        Dim apart = Duel(Sub(signal)
                             ' Only a is held, so the tanks part and the Up shot misses. After 1.5
                             ' s play writes close, which the ? step waits for before Close shuts
                             ' the field.
                             Hold("a", 1500)
                             Hold("Up", 400)
                             Threading.Thread.Sleep(1500)
                             signal.WriteLine("close")
                         End Sub, "?", "Close")
        Assert.EndsWith("You are running away from a fight you weenies", apart(0))
        ' There is no hit message, so Ann's name is absent from the dialogs and both scores stay
        ' 0.
        Assert.DoesNotContain("Ann", apart(0))
        Assert.Equal("Ann 0 Bob 0", apart(1))
    End Sub

    Private Shared Function Shown(ByVal main As TankFight.TankFight) As String
        Return String.Join(" ", {main.lblP1.Text, main.lblScore1.Text, main.lblP2.Text, main.lblScore2.Text})
    End Function

    <Fact>
    Sub StartAsksNamesAndShotColoursAndShowsNoScores()
        OnMainScreen(Sub(main, said)
                         Assert.Equal({"Enter Player One's name", "Enter Player Two's name"}, said.Where(Function(t) t.StartsWith("Enter")))
                         Assert.Equal("Ann 0 Bob 0", Shown(main))
                         Assert.Equal(Color.Red.ToArgb(), TankFight.Passer.GetColor1().Color.ToArgb())
                         Assert.Equal(Color.Blue.ToArgb(), TankFight.Passer.GetColor2().Color.ToArgb())
                     End Sub)
    End Sub

    <Fact>
    Sub SaveWritesNamesAndScoresAndLoadReadsThemBack()
        ' A folder of its own, as the dialogs' file views make thumbnails of the pictures in theirs.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim saved = IO.Path.Combine(folder, "game.txt")
        OnMainScreen(Sub(main, said)
                         main.Save.InitialDirectory = folder
                         main.Open.InitialDirectory = folder
                         Using answers As New Dialogs(saved)
                             main.mnuSave.PerformClick()
                         End Using
                         ' Save writes four lines: both names, then both scores.
                         Assert.Equal({"Ann", "Bob", "0", "0"}, IO.File.ReadAllLines(saved))
                         IO.File.WriteAllLines(saved, {"Cy", "Di", "3", "5"})
                         Using answers As New Dialogs(saved)
                             main.mnuLoad.PerformClick()
                         End Using
                         Assert.Equal("Cy 3 Di 5", Shown(main))
                         ' Cancelled, Save leaves the last file as it is and Load reads nothing.
                         IO.File.WriteAllLines(saved, {"Ed", "Flo", "7", "9"})
                         ' Nothing answers each file dialog as cancelled.
                         Using answers As New Dialogs(New String() {Nothing, Nothing})
                             main.mnuSave.PerformClick()
                             main.mnuLoad.PerformClick()
                         End Using
                         Assert.Equal({"Ed", "Flo", "7", "9"}, IO.File.ReadAllLines(saved))
                         Assert.Equal("Cy 3 Di 5", Shown(main))
                     End Sub)
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Sub ShotsFiredTogetherScoreOnceAndTheFieldIsClosed()
        ' Both tanks start lined up, so both shots would reach the other tank.
        OnMainScreen(Sub(main, said)
                         main.btnFight.PerformClick()
                         Dim field = DirectCast(Ui.Visible(GetType(TankFight.FightForm)), TankFight.FightForm)
                         Using answers As New Dialogs()
                             field.Shoot(1)
                             field.Shoot(2)
                             Dim until = DateTime.Now.AddSeconds(5)
                             ' The field is pumped for up to 5 seconds until it is disposed, then
                             ' 500 ms more, so any second hit would have shown its message before
                             ' the checks.
                             While Not field.IsDisposed AndAlso DateTime.Now < until
                                 Ui.Pump(50)
                             End While
                             Ui.Pump(500)
                             Assert.True(field.IsDisposed)
                             Assert.Single(answers.Texts)
                         End Using
                         Dim screens = Ui.Forms().OfType(Of TankFight.TankFight).Where(Function(f) f.Visible).ToList()
                         Assert.Single(screens)
                         ' Only one visible main screen remains, and it shows one point for one
                         ' player.
                         Assert.Contains(Shown(screens(0)), {"Ann 1 Bob 0", "Ann 0 Bob 1"})
                     End Sub)
    End Sub

    <Fact>
    Sub ColourMenuChangesAPlayersShotColour()
        OnMainScreen(Sub(main, said)
                         Using answers As New Dialogs("Lime", "Yellow")
                             main.mnuColor1.PerformClick()
                             main.mnuColor2.PerformClick()
                         End Using
                         ' The answers name colours. Comparing ARGB values ignores whether the
                         ' Color came from a name.
                         Assert.Equal(Color.Lime.ToArgb(), TankFight.Passer.GetColor1().Color.ToArgb())
                         Assert.Equal(Color.Yellow.ToArgb(), TankFight.Passer.GetColor2().Color.ToArgb())
                     End Sub)
    End Sub

    <Fact>
    Sub InstructionsAboutExitAndClosingShowTheirTextsAndEnd()
        OnMainScreen(Sub(main, said)
                         Using answers As New Dialogs()
                             main.mnuInstructions.PerformClick()
                             main.mnuAbout.PerformClick()
                             ' Only the opening words of the two texts are compared.
                             Assert.StartsWith("At the start of the game both players chose", answers.Texts(0))
                             Assert.StartsWith("Game made 100% by Sam Porter", answers.Texts(1))
                         End Using
                     End Sub)
        Ui.Ending("TankFight.exe", "=Ann", "=Red", "=Bob", "=Blue", "mnuExit_Click")
        Dim closing = Ui.Ending("TankFight.exe", "=Ann", "=Red", "=Bob", "=Blue", "Close").Trim().Split({Environment.NewLine}, StringSplitOptions.None)
        ' Lines containing a colon are left out, leaving the two name prompts and the Goodbye
        ' printed when the main form is closed.
        Assert.Equal({"Enter Player One's name", "Enter Player Two's name", "Goodbye"}, closing.Where(Function(t) Not t.Contains(":")))
    End Sub
End Class
