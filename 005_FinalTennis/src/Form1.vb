''' <summary>
''' Simulates a tennis match against a computer opponent, where each button click plays one point
''' decided by a random roll. Forehand, backhand and question-the-call clicks add points to the
''' form-level game scores. Forehand and backhand then carry finished games into sets and sets into
''' matches, and refresh all six score labels. Throwing the racquet can only take a point away from
''' the player, and the trainer menu only shows a message. The challenge counter is shared:
''' question-the-call spends challenges, and the two shots turn its button back on.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Game scores run 0, 15, 30, 40, and one more point past 40 wins the game whatever the other
    ''' side has, so there is no deuce.
    ''' </summary>
    Dim gamescore1 As Integer
    Dim gamescore2 As Integer
    ''' <summary>
    ''' Games won in the current set; six games take the set.
    ''' </summary>
    Dim setscore1 As Integer
    Dim setscore2 As Integer
    ''' <summary>
    ''' Sets won; the first side to two sets wins the match.
    ''' </summary>
    Dim matchscore1 As Integer
    Dim matchscore2 As Integer
    Dim result As Integer
    ' Kept for the life of the form, so the shots know when all five challenges are used.
    ' Restarting the application clears it.
    Dim timesplayersquestionsthecall As Integer
    Private Sub btnForehand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForehand.Click
        Dim roll As Integer
        ' Randomize seeds Rnd from the system timer, so each click rolls differently.
        Randomize()
        roll = CInt(Int(Rnd() * 10))
        ' Int(Rnd() * 10) gives a whole number from 0 to 9, and the player wins the point on 2 to
        ' 6. That is five of the ten values, so each point is close to an even chance.
        If 1 < roll And roll < 7 Then
            gamescore1 = gamescore1 + 15
        Else
            gamescore2 = gamescore2 + 15
        End If
        ' 30 plus 15 gives 45, which is shown as 40, and 40 plus 15 gives 55, which wins the game.
        ' For example, at 40-40 a player point makes 55, the set score goes up and both game
        ' scores go to 0.
        If gamescore1 = 45 Then
            gamescore1 = 40
        ElseIf gamescore1 = 55 Then
            setscore1 = setscore1 + 1
            gamescore1 = 0
            gamescore2 = 0
        End If
        ' This check runs after the player's, so if the player has just won the game both scores
        ' are already 0 and this check passes.
        If gamescore2 = 45 Then
            gamescore2 = 40
        ElseIf gamescore2 = 55 Then
            setscore2 = setscore2 + 1
            gamescore1 = 0
            gamescore2 = 0
        End If
        ' A set ends on six games with no two-game margin needed, so 6-5 counts. Both set scores
        ' are cleared and one set is added to the match score.
        If setscore1 = 6 Then
            setscore1 = 0
            setscore2 = 0
            matchscore1 = matchscore1 + 1
        End If
        If setscore2 = 6 Then
            setscore1 = 0
            setscore2 = 0
            matchscore2 = matchscore2 + 1
        End If
        If setscore1 = 6 And setscore2 = 5 Then
            setscore1 = 7
            matchscore1 = matchscore1 + 1
        End If
        If setscore2 = 6 And setscore1 = 5 Then
            setscore2 = 7
            matchscore2 = matchscore2 + 1
        End If
        ' The restart brings up a fresh form with every field back at zero.
        If matchscore1 = 2 Then
            MessageBox.Show("You have won. Congratulations.")
            Application.Restart()
        End If
        If matchscore2 = 2 Then
            MessageBox.Show("You have lost. Hit the practice courts.")
            Application.Restart()
        End If
        ' Each shot allows one more question of the call while challenges are left.
        btnQuestioncall.Enabled = timesplayersquestionsthecall < 5
        lblMygamescore.Text = gamescore1
        lblOpponentgamescore.Text = gamescore2
        lblMysetscore.Text = setscore1
        lblOpponentsetscore.Text = setscore2
        lblMymatchscore.Text = matchscore1
        lblOpponentmatchscore.Text = matchscore2
    End Sub

    ''' <summary>
    ''' Plays a point with the same odds and the same game, set and match steps as the forehand,
    ''' without its six-five check.
    ''' </summary>
    Private Sub btnBackhand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackhand.Click
        Dim roll As Integer
        Randomize()
        roll = CInt(Int(Rnd() * 10))
        If 1 < roll And roll < 7 Then
            gamescore1 = gamescore1 + 15
        Else
            gamescore2 = gamescore2 + 15
        End If
        If gamescore1 = 45 Then
            gamescore1 = 40
        ElseIf gamescore1 = 55 Then
            setscore1 = setscore1 + 1
            gamescore1 = 0
            gamescore2 = 0
        End If
        If gamescore2 = 45 Then
            gamescore2 = 40
        ElseIf gamescore2 = 55 Then
            setscore2 = setscore2 + 1
            gamescore1 = 0
            gamescore2 = 0
        End If
        If setscore1 = 6 Then
            setscore1 = 0
            setscore2 = 0
            matchscore1 = matchscore1 + 1
        End If
        If setscore2 = 6 Then
            setscore1 = 0
            setscore2 = 0
            matchscore2 = matchscore2 + 1
        End If
        If matchscore1 = 2 Then
            MessageBox.Show("You have won. Congratulations.")
            Application.Restart()
        End If
        If matchscore2 = 2 Then
            MessageBox.Show("You have lost. Hit the practice courts.")
            Application.Restart()
        End If
        btnQuestioncall.Enabled = timesplayersquestionsthecall < 5
        lblMygamescore.Text = gamescore1
        lblOpponentgamescore.Text = gamescore2
        lblMysetscore.Text = setscore1
        lblOpponentsetscore.Text = setscore2
        lblMymatchscore.Text = matchscore1
        lblOpponentmatchscore.Text = matchscore2
    End Sub

    ''' <summary>
    ''' On a 2 to 6 roll the player's own game score drops by 15, and otherwise nothing changes; the
    ''' opponent's score is never touched.
    ''' </summary>
    Private Sub btnthrowracquet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnthrowracquet.Click
        Dim roll As Integer
        Randomize()
        roll = CInt(Int(Rnd() * 10))
        If 1 < roll And roll < 7 Then
            gamescore1 = gamescore1 - 15
        Else
            gamescore1 = gamescore1
        End If
        ' 40 minus 15 gives 25, which is not on the tennis scale, so it becomes 30, while 30 and
        ' 15 step down to 15 and 0.
        If gamescore1 = 25 Then
            gamescore1 = 30
        End If
        ' A throw at 0 would give -15, so the score is held at 0.
        If gamescore1 < 0 Then
            gamescore1 = 0
        End If
        lblMygamescore.Text = gamescore1
    End Sub

    ''' <summary>
    ''' Uses the same 2 to 6 roll only to pick one of two messages, and leaves every score as it is.
    ''' </summary>
    Private Sub GetTrainerToolStripMenuItem_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetTrainerToolStripMenuItem.Click
        Dim roll As Integer
        Randomize()
        roll = CInt(Int(Rnd() * 10))
        If 1 < roll And roll < 7 Then
            MessageBox.Show("The trainer was no help to you")
        Else
            MessageBox.Show("The trainer fixed you up. Good to go.")
        End If
    End Sub

    Private Sub RestartMatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartMatchToolStripMenuItem.Click
        Application.Restart()
    End Sub

    Private Sub ForfeitMatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForfeitMatchToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' On a 2 to 6 roll the player gains a point, and otherwise nothing is lost. The 40 and 55 game
    ''' rule applies as in the shots, but no set or match check runs here. A sixth game won this way
    ''' only becomes a set on the next forehand or backhand.
    ''' </summary>
    Private Sub btnQuestioncall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuestioncall.Click
        Dim roll As Integer
        Randomize()
        roll = CInt(Int(Rnd() * 10))
        If 1 < roll And roll < 7 Then
            gamescore1 = gamescore1 + 15
        End If
        If gamescore1 = 45 Then
            gamescore1 = 40
        ElseIf gamescore1 = 55 Then
            setscore1 = setscore1 + 1
            gamescore1 = 0
            gamescore2 = 0
        End If
        ' The messages that follow show how many of the five challenges remain.
        timesplayersquestionsthecall = timesplayersquestionsthecall + 1
        If timesplayersquestionsthecall = 1 Then
            MessageBox.Show("Only 4 challenges left.")
        End If
        If timesplayersquestionsthecall = 2 Then
            MessageBox.Show("Only 3 challenges left.")
        End If
        If timesplayersquestionsthecall = 3 Then
            MessageBox.Show("Only 2 challenges left.")
        End If
        If timesplayersquestionsthecall = 4 Then
            MessageBox.Show("Only 1 challenge left.")
        End If
        If timesplayersquestionsthecall = 5 Then
            btnQuestioncall.Enabled = False
        End If
        ' The button is disabled after every call, whatever the count. A forehand or backhand
        ' click turns it back on until the fifth challenge is used.
        btnQuestioncall.Enabled = False
        ' Only the labels this handler can change are refreshed.
        lblMygamescore.Text = gamescore1
        lblOpponentgamescore.Text = gamescore2
        lblMysetscore.Text = setscore1
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The two name labels are filled once, when the form first loads.
        lblNameme.Text = getfirstlabel()
        lblNameopponent.Text = getsecondlabel()
    End Sub

End Class
