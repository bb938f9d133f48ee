''' <summary>
''' Tests the roster-quiz program, whose menu form picks one of five teams and opens that team's
''' quiz, a different class for each team with the same named controls. EachQuiz starts the program,
''' shows the menu again and sets the team list's index to open each quiz in turn; Ui.Visible then
''' finds the opened quiz by its type. Box, Answers and Clock reach quiz controls by name, and
''' Ui.Handler calls handlers by name, so one test body serves all five classes. The countdown is
''' driven by calling Timer1_Tick directly and by writing the seconds field, never by waiting.
''' </summary>
Public Class ColtsQuizTests

    ''' <summary>
    ''' The quiz program's assembly, found through its menu form, is what Ui.Start launches.
    ''' </summary>
    Private Shared ReadOnly Program As System.Reflection.Assembly = GetType(Colts_Championship_Rosters_Quiz.Form1).Assembly
    ''' <summary>
    ''' The index matches the team's position in cboChooseTeam: index 0 opens Form2 and index 4
    ''' opens Form6.
    ''' </summary>
    Private Shared ReadOnly Quizzes As Type() = {GetType(Colts_Championship_Rosters_Quiz.Form2), GetType(Colts_Championship_Rosters_Quiz.Form3),
        GetType(Colts_Championship_Rosters_Quiz.Form4), GetType(Colts_Championship_Rosters_Quiz.Form5), GetType(Colts_Championship_Rosters_Quiz.Form6)}

    ''' <summary>For each quiz: a full name in odd case, a surname it accepts, and the boxes they fill.</summary>
    Private Shared ReadOnly Names As String()() = {
        ({"johnny UNITAS", "txtQB", "Johnny Unitas", "DUPRE", "txtHB2", "L.G. Dupre"}),
        ({"Alan AMECHE", "txtFB", "Alan Ameche", "hawkins", "txtHB2", "Alex Hawkins"}),
        ({"earl morrall", "txtQB", "Earl Morrall", "Orr", "txtWR2", "Jimmy Orr"}),
        ({"ROY JEFFERSON", "txtWR2", "Roy Jefferson", "hendricks", "txtOLB2", "Ted Hendricks"}),
        ({"Peyton Manning", "txtQB", "Peyton Manning", "UTECHT", "txtTE2", "Ben Utecht"})}

    ''' <summary>Starts the program, chooses each team in turn on its menu and hands on its quiz.</summary>
    Private Shared Sub EachQuiz(ByVal check As Action(Of Form, Integer))
        Ui.Start(Program, Sub(main)
                              Dim menu = DirectCast(main, Colts_Championship_Rosters_Quiz.Form1)
                              For team = 0 To 4
                                  ' Choosing a team hides the menu, so it is shown again before
                                  ' each choice.
                                  menu.Show()
                                  ' Setting SelectedIndex alone opens the quiz; no button is
                                  ' clicked.
                                  menu.cboChooseTeam.SelectedIndex = team
                                  check(Ui.Visible(Quizzes(team)), team)
                              Next
                          End Sub)
    End Sub

    Private Shared Function Box(ByVal quiz As Form, ByVal name As String) As Control
        ' Find searches nested containers too, and Single fails if the name is missing or appears
        ' twice.
        Return quiz.Controls.Find(name, True).Single()
    End Function

    Private Shared Function Answers(ByVal quiz As Form) As IEnumerable(Of TextBox)
        ' Every text box except the name entry is an answer box, and each quiz has 22 of them.
        Return quiz.Controls.OfType(Of TextBox).Where(Function(t) t.Name <> "txtEnterName")
    End Function

    Private Shared Function Clock(ByVal quiz As Form) As Timer
        ' The quiz is typed only as Form, so its Timer1 is fetched by name.
        Return DirectCast(Ui.Field(quiz, "Timer1"), Timer)
    End Function

    <Fact>
    Sub StartShowsTeamMenuWithFiveTeams()
        Ui.Start(Program, Sub(main)
                              Dim menu = Assert.IsType(Of Colts_Championship_Rosters_Quiz.Form1)(main)
                              ' (Choose One) stays shown until a team is picked.
                              Assert.Equal("(Choose One)", menu.cboChooseTeam.Text)
                              Assert.Equal(5, menu.cboChooseTeam.Items.Count)
                          End Sub)
    End Sub

    <Fact>
    Sub ChoosingEachTeamOpensItsQuizAndHidesMenu()
        Ui.Start(Program, Sub(main)
                              Dim menu = DirectCast(main, Colts_Championship_Rosters_Quiz.Form1)
                              For team = 0 To 4
                                  menu.Show()
                                  menu.cboChooseTeam.SelectedIndex = team
                                  Assert.False(menu.Visible)
                                  Dim quiz = Ui.Visible(Quizzes(team))
                                  Assert.NotNull(quiz)
                                  Assert.Equal(22, Answers(quiz).Count())
                                  ' This quiz is hidden before the menu comes back for the next
                                  ' team.
                                  quiz.Hide()
                              Next
                          End Sub)
    End Sub

    <Fact>
    Sub CountdownRunsFromFiveMinutesWithPaddedSeconds()
        EachQuiz(Sub(quiz, team)
                     ' The clock shows minutes and two-digit seconds.
                     Assert.Equal("5:00", Box(quiz, "lblTimer").Text)
                     Ui.Handler(quiz, "btnStart_Click")
                     Assert.True(Clock(quiz).Enabled)
                     Ui.Handler(quiz, "Timer1_Tick")
                     Assert.Equal("4:59", Box(quiz, "lblTimer").Text)
                     ' 126 seconds less the one this tick takes leaves 125, shown as 2:05 with the
                     ' seconds padded to two digits.
                     Ui.SetField(quiz, "seconds", 126.0)
                     Ui.Handler(quiz, "Timer1_Tick")
                     Assert.Equal("2:05", Box(quiz, "lblTimer").Text)
                     ' The timer is stopped so it doesn't run on after the checks.
                     Clock(quiz).Enabled = False
                 End Sub)
    End Sub

    <Fact>
    Sub NamingPlayerFillsAndColoursBoxAndScoresInAnyCase()
        EachQuiz(Sub(quiz, team)
                     Dim entry = Box(quiz, "txtEnterName")
                     Dim name = Names(team)
                     Ui.Handler(quiz, "btnStart_Click")
                     ' A name missing its last letter fills no box and leaves the score at 0.
                     entry.Text = name(0).Substring(0, name(0).Length - 1)
                     Assert.Equal("0", Box(quiz, "lblScore").Text)
                     Assert.All(Answers(quiz), Sub(t) Assert.Equal("", t.Text))
                     ' The full name, typed in odd case, fills its box with the proper spelling,
                     ' colours it white on blue, clears the entry and scores 1.
                     entry.Text = name(0)
                     Assert.Equal(name(2), Box(quiz, name(1)).Text)
                     Assert.Equal(Color.Blue, Box(quiz, name(1)).BackColor)
                     Assert.Equal(Color.White, Box(quiz, name(1)).ForeColor)
                     Assert.Equal("", entry.Text)
                     Assert.Equal("1", Box(quiz, "lblScore").Text)
                     ' A surname alone is accepted too, in any case.
                     entry.Text = name(3)
                     Assert.Equal(name(5), Box(quiz, name(4)).Text)
                     Assert.Equal("2", Box(quiz, "lblScore").Text)
                     ' A name that matches no player leaves the score as it was.
                     entry.Text = "Nobody"
                     Assert.Equal("2", Box(quiz, "lblScore").Text)
                     ' A player already named, or shown by Give Up, scores no more.
                     entry.Text = name(0)
                     Assert.Equal("2", Box(quiz, "lblScore").Text)
                     Ui.Handler(quiz, "btnGiveUp_Click")
                     ' Upper case doesn't make an answer already revealed score.
                     entry.Text = name(0).ToUpper()
                     Assert.Equal("2", Box(quiz, "lblScore").Text)
                     Clock(quiz).Enabled = False
                 End Sub)
    End Sub

    <Fact>
    Sub BigDaddyLipscombIsAcceptedInEachOfHisForms()
        Ui.Run(Sub()
                   ' Only these two quizzes are built here directly; both have a txtDT2 box for
                   ' this player.
                   For Each quiz As Form In {New Colts_Championship_Rosters_Quiz.Form2, New Colts_Championship_Rosters_Quiz.Form3}
                       quiz.Show()
                       Ui.Handler(quiz, "btnStart_Click")
                       Dim score = 0
                       ' txtDT2 is emptied before each entry, so each of the four forms scores
                       ' again and the score climbs from 1 to 4.
                       For Each name In {"big daddy", "Gene Lipscomb", "LIPSCOMB", "Gene ""Big Daddy"" Lipscomb"}
                           Box(quiz, "txtDT2").Text = ""
                           Box(quiz, "txtEnterName").Text = name
                           score += 1
                           Assert.Equal("Gene ""Big Daddy"" Lipscomb", Box(quiz, "txtDT2").Text)
                           Assert.Equal(CStr(score), Box(quiz, "lblScore").Text)
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub GiveUpRevealsAllAnswersWithoutScoringAndStopsAtNextTick()
        EachQuiz(Sub(quiz, team)
                     Ui.Handler(quiz, "btnStart_Click")
                     Ui.Handler(quiz, "btnGiveUp_Click")
                     ' Give Up fills every answer box but leaves the score at 0.
                     Assert.All(Answers(quiz), Sub(t) Assert.NotEqual("", t.Text))
                     Assert.Equal("0", Box(quiz, "lblScore").Text)
                     ' The timer keeps running until its next tick, which then stops it.
                     Assert.True(Clock(quiz).Enabled)
                     Ui.Handler(quiz, "Timer1_Tick")
                     Assert.False(Clock(quiz).Enabled)
                 End Sub)
    End Sub

    <Fact>
    Sub TimeOutShowsEveryAnswerAndStopsAtZero()
        EachQuiz(Sub(quiz, team)
                     Ui.Handler(quiz, "btnStart_Click")
                     ' With one second left, a single tick reaches 0:00.
                     Ui.SetField(quiz, "seconds", 1.0)
                     Ui.Handler(quiz, "Timer1_Tick")
                     Assert.Equal("0:00", Box(quiz, "lblTimer").Text)
                     Assert.All(Answers(quiz), Sub(t) Assert.NotEqual("", t.Text))
                     Assert.False(Clock(quiz).Enabled)
                 End Sub)
    End Sub

    <Fact>
    Sub StartOverAndMenuResetTheQuiz()
        EachQuiz(Sub(quiz, team)
                     Ui.Handler(quiz, "btnStart_Click")
                     Ui.Handler(quiz, "Timer1_Tick")
                     ' Names(team)(3) is the surname entry, which is worth one point.
                     Box(quiz, "txtEnterName").Text = Names(team)(3)
                     Assert.Equal("1", Box(quiz, "lblScore").Text)
                     Ui.Handler(quiz, "btnGiveUp_Click")
                     ' Start Over resets the clock, the score and the boxes and stops the timer,
                     ' but leaves the quiz open.
                     Ui.Handler(quiz, "StartOverToolStripMenuItem_Click")
                     Assert.Equal({"5:00", "0"}, {Box(quiz, "lblTimer").Text, Box(quiz, "lblScore").Text})
                     Assert.All(Answers(quiz), Sub(t) Assert.Equal("", t.Text))
                     Assert.False(Clock(quiz).Enabled)
                     Assert.True(quiz.Visible)

                     Ui.Handler(quiz, "btnStart_Click")
                     Ui.Handler(quiz, "Timer1_Tick")
                     Ui.Handler(quiz, "btnGiveUp_Click")
                     ' Menu does the same resets, then hides the quiz and shows the menu form
                     ' again.
                     Ui.Handler(quiz, "MenuToolStripMenuItem1_Click")
                     Assert.False(quiz.Visible)
                     Assert.NotNull(Ui.Visible(GetType(Colts_Championship_Rosters_Quiz.Form1)))
                     Assert.Equal({"5:00", "0"}, {Box(quiz, "lblTimer").Text, Box(quiz, "lblScore").Text})
                     Assert.All(Answers(quiz), Sub(t) Assert.Equal("", t.Text))
                     Assert.False(Clock(quiz).Enabled)
                 End Sub)
    End Sub

    <Fact>
    Sub ExitEndsProgramFromMenuAndEveryQuiz()
        ' Exit from the menu form is the only step.
        Ui.Ending("ColtsChampionshipRostersQuiz.exe", "MenuToolStripMenuItem_Click")
        For team = 0 To 4
            ' In the child, setting the index opens each team's quiz, and that quiz's own Exit
            ' handler then runs.
            Ui.Ending("ColtsChampionshipRostersQuiz.exe", "cboChooseTeam.SelectedIndex=" & team, "ExitToolStripMenuItem_Click")
        Next
    End Sub
End Class
