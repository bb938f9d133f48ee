''' <summary>
''' Plays the tennis program: Form2 picks a player and Form1 runs the match. InMatch starts the
''' program, picks Federer and hands on the match window. Score writes the six private score fields
''' directly so a test can place the match in any state, and Shown reads the six labels in the same
''' order. Points, challenges and the trainer go either way, so checks accept either result or
''' repeat the setup until the wanted one comes.
''' </summary>
Public Class TennisTests

    Private Shared ReadOnly Program As System.Reflection.Assembly = GetType(Final_Tennis.Form2).Assembly

    ''' <summary>Starts the program, picks Federer and hands on the match window.</summary>
    Private Shared Sub InMatch(ByVal check As Action(Of Final_Tennis.Form1))
        Ui.Start(Program, Sub(main)
                              DirectCast(main, Final_Tennis.Form2).btnFederer.PerformClick()
                              check(DirectCast(Ui.Visible(GetType(Final_Tennis.Form1)), Final_Tennis.Form1))
                          End Sub)
    End Sub

    ''' <summary>Sets the scores (game, set and match, yours then the opponent's).</summary>
    Private Shared Sub Score(ByVal match As Final_Tennis.Form1, ParamArray scores() As Integer)
        ' The order of the scores argument is yours then the opponent's for game, set and match;
        ' exactly six values are needed.
        Dim names = {"gamescore1", "gamescore2", "setscore1", "setscore2", "matchscore1", "matchscore2"}
        For i = 0 To 5
            Ui.SetField(match, names(i), scores(i))
        Next
    End Sub

    Private Shared Function Shown(ByVal match As Final_Tennis.Form1) As String
        Return String.Join(" ", {match.lblMygamescore.Text, match.lblOpponentgamescore.Text, match.lblMysetscore.Text,
                                 match.lblOpponentsetscore.Text, match.lblMymatchscore.Text, match.lblOpponentmatchscore.Text})
    End Function

    <Fact>
    Sub StartShowsTwoPlayersToChoose()
        Ui.Start(Program, Sub(main)
                              Dim choice = Assert.IsType(Of Final_Tennis.Form2)(main)
                              Assert.Equal("Roger Federer", choice.btnFederer.Text)
                              Assert.Equal("Rafael Nadal", choice.btnNadal.Text)
                          End Sub)
    End Sub

    <Fact>
    Sub PickingPlayerOpensMatchWithTheOtherAsOpponent()
        For Each pick In {"Federer", "Nadal"}
            Ui.Start(Program, Sub(main)
                                  Dim choice = DirectCast(main, Final_Tennis.Form2)
                                  ' Either button hides Form2 and opens Form1 with the picked name
                                  ' as yours and the other as the opponent.
                                  If pick = "Federer" Then choice.btnFederer.PerformClick() Else choice.btnNadal.PerformClick()
                                  Dim match = DirectCast(Ui.Visible(GetType(Final_Tennis.Form1)), Final_Tennis.Form1)
                                  Assert.False(choice.Visible)
                                  Assert.Equal(pick, match.lblNameme.Text)
                                  Assert.Equal(If(pick = "Federer", "Nadal", "Federer"), match.lblNameopponent.Text)
                              End Sub)
        Next
    End Sub

    <Fact>
    Sub ShotsScoreGamesSetsAndMatchOnBothStrokes()
        InMatch(Sub(match)
                    For Each shot In {match.btnForehand, match.btnBackhand}
                        ' The same four positions are checked for each stroke.
                        Score(match, 0, 0, 0, 0, 0, 0)
                        shot.PerformClick()
                        Assert.Contains(Shown(match), {"15 0 0 0 0 0", "0 15 0 0 0 0"})
                        Score(match, 30, 30, 0, 0, 0, 0)
                        shot.PerformClick()
                        Assert.Contains(Shown(match), {"40 30 0 0 0 0", "30 40 0 0 0 0"})
                        ' At 40 all one point takes the game: both game scores reset to 0 and
                        ' setscore goes to 3-3 or 2-4.
                        Score(match, 40, 40, 2, 3, 0, 0)
                        shot.PerformClick()
                        Assert.Contains(Shown(match), {"0 0 3 3 0 0", "0 0 2 4 0 0"})
                        ' At five games all that game ends the set: both setscore values reset to
                        ' 0 and the winner's matchscore becomes 1.
                        Score(match, 40, 40, 5, 5, 0, 0)
                        shot.PerformClick()
                        Assert.Contains(Shown(match), {"0 0 0 0 1 0", "0 0 0 0 0 1"})
                    Next
                End Sub)
    End Sub

    <Fact>
    Sub QuestionTheCallCountsChallengesAndWaitsForNextShot()
        InMatch(Sub(match)
                    Using answers As New Dialogs()
                        For challenge = 1 To 5
                            Score(match, 30, 0, 0, 0, 0, 0)
                            ' A challenge at 30 leaves your score at 30 or raises it to 40, and
                            ' disables the button until a shot is played.
                            match.btnQuestioncall.PerformClick()
                            Assert.Contains(match.lblMygamescore.Text, {"30", "40"})
                            Assert.False(match.btnQuestioncall.Enabled)
                            match.btnBackhand.PerformClick()
                            ' The shot re-enables the button only while challenges remain; after
                            ' the fifth it stays off, even after another stroke.
                            Assert.Equal(challenge < 5, match.btnQuestioncall.Enabled)
                        Next
                        match.btnForehand.PerformClick()
                        Assert.False(match.btnQuestioncall.Enabled)
                        ' Five challenges give four messages, counting down from 4.
                        Assert.Equal({"Only 4 challenges left.", "Only 3 challenges left.", "Only 2 challenges left.", "Only 1 challenge left."}, answers.Texts)
                    End Using
                End Sub)
    End Sub

    <Fact>
    Sub ChallengeWonAtFortyTakesTheGame()
        ' The roll goes either way: the challenge at 40 is set up again until it succeeds.
        InMatch(Sub(match)
                    Using answers As New Dialogs()
                        For attempt = 1 To 40
                            ' The backhand re-enables the challenge button; Score then undoes
                            ' whatever that shot changed.
                            match.btnBackhand.PerformClick()
                            Score(match, 40, 30, 2, 0, 0, 0)
                            match.btnQuestioncall.PerformClick()
                            ' A won challenge at 40-30 takes the game: 2 games become 3 and both
                            ' game scores return to 0.
                            Assert.Contains(Shown(match), {"40 30 2 0 0 0", "0 0 3 0 0 0"})
                            If match.lblMygamescore.Text = "0" Then Return
                        Next
                        Assert.True(False, "no challenge succeeded")
                    End Using
                End Sub)
    End Sub

    <Fact>
    Sub ThrowingRacquetMayCostFifteenShowingTwentyFiveAsThirtyAndNeverBelowZero()
        InMatch(Sub(match)
                    For Each before In {40, 15, 0}
                        Score(match, before, 0, 0, 0, 0, 0)
                        match.btnthrowracquet.PerformClick()
                        ' From 40, the loss of 15 (25) shows as 30; from 15 it may drop to 0; at 0
                        ' it stays 0.
                        Assert.Contains(match.lblMygamescore.Text, If(before = 40, {"40", "30"}, If(before = 15, {"15", "0"}, {"0"})))
                    Next
                End Sub)
    End Sub

    <Fact>
    Sub TrainerHelpsOrNotRestartAndForfeitEndTheMatch()
        InMatch(Sub(match)
                    Using answers As New Dialogs()
                        match.GetTrainerToolStripMenuItem.PerformClick()
                        ' The trainer gives exactly one of the two messages.
                        Assert.Contains(answers.Texts.Single(), {"The trainer was no help to you", "The trainer fixed you up. Good to go."})
                    End Using
                End Sub)
        ' Restart's only output is restarted; the forfeit run just has to end.
        Assert.Equal("restarted", Ui.Ending("FinalTennis.exe", "btnFederer_Click", "RestartMatchToolStripMenuItem_Click").Trim())
        Ui.Ending("FinalTennis.exe", "btnNadal_Click", "ForfeitMatchToolStripMenuItem_Click")
    End Sub

    <Fact>
    Sub MatchPointWonOrLostOnEitherStrokeShowsResultAndRestarts()
        ' Whoever takes the point at a set all, five games all and 40 all takes the match: the
        ' program is run again until both outcomes have come on each stroke.
        For Each stroke In {"btnForehand_Click", "btnBackhand_Click"}
            Dim outcomes As New HashSet(Of String)
            For attempt = 1 To 20
                If outcomes.Count = 2 Then Exit For
                ' Each run starts a new program with the fields at match point, then plays the
                ' stroke.
                Dim output = Ui.Ending("FinalTennis.exe", "btnFederer_Click", "gamescore1=40", "gamescore2=40", "setscore1=5", "setscore2=5",
                                       "matchscore1=1", "matchscore2=1", stroke).Trim()
                ' Each run prints one of the two result messages followed by restarted; the set
                ' collects both, trying at most 20 runs per stroke.
                Assert.Matches("^(You have won\. Congratulations\.|You have lost\. Hit the practice courts\.)\s+restarted$", output)
                outcomes.Add(output)
            Next
            Assert.Equal(2, outcomes.Count)
        Next
    End Sub
End Class
