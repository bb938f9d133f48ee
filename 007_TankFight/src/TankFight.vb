' Runs the main menu of a two-player game and uses Passer as the state shared with FightForm. On
' first load it asks each player for a name and a shot color; on later loads it restores names and
' scores from Passer. Fight copies the current names and scores into Passer, opens a FightForm and
' hides this form. The File menu saves and loads names and scores as a four-line text file.
Option Strict On
Option Explicit On

Imports System.IO

Public Class TankFight
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' These Pen objects are themselves handed to Passer, so a later color change reaches Passer as
	''' well.
	''' </summary>
	Dim Color1 As New Pen(Color.AliceBlue, 15)
	Dim Color2 As New Pen(Color.AliceBlue, 15)
	Dim Eraser As New Pen(Color.White, 15)
	Private player1, player2 As String
	Private score1, score2 As Integer

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

    Private Sub TankFight_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Passer's first-time flag chooses between the setup prompts and restoring the result of a
        ' round; SetFirstTime runs only after the setup values are stored.
        Dim firstTime As Boolean = Passer.GetFirstTime()

        If firstTime Then
            player1 = InputBox("Enter Player One's name", "Name Enter", "Stupid")
            ' The dialog result is not checked, so the pen takes whatever color the dialog holds
            ' when it closes.
            ColorChooser.ShowDialog()
            Color1.Color = ColorChooser.Color
            player2 = InputBox("Enter Player Two's name", "Name Enter", "Moron")
            ColorChooser.ShowDialog()
            Color2.Color = ColorChooser.Color
            Passer.SetColor1(Color1)
            Passer.SetColor2(Color2)
            lblP1.Text = player1
            lblP2.Text = player2
            lblScore1.Text = CStr(score1)
            lblScore2.Text = CStr(score2)
            Passer.SetFirstTime()
        ElseIf Not firstTime Then
            ' When a round ends, Passer holds the scores the fight left, so the labels show the
            ' new totals.
            score1 = Passer.GetScore1()
            score2 = Passer.GetScore2()
            lblScore1.Text = CStr(score1)
            lblScore2.Text = CStr(score2)
            player1 = Passer.GetPlayer1
            player2 = Passer.GetPlayer2
            lblP1.Text = player1
            lblP2.Text = player2
        End If
    End Sub

    Private Sub btnFight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFight.Click
        btnFight.Visible = False
        Dim fightField As New FightForm()
        ' FightForm gets no arguments, so Passer must hold the current names and scores before it
        ' is shown.
        Passer.SetScore1(score1)
        Passer.SetScore2(score2)
        Passer.SetPlayer1(player1)
        Passer.SetPlayer2(player2)

        fightField.Show()
        ' Hiding rather than closing keeps the Closed handler, which ends the program, from
        ' running.
        Me.Hide()
    End Sub

    Private Sub TankFight_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        MessageBox.Show("Goodbye", "Bye-Bye")
        End
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        End
    End Sub

    Private Sub mnuInstructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInstructions.Click
        MessageBox.Show("At the start of the game both players chose their names and the color of their shots.  " & _
        "Click the Fight button to start a round.  The Fight Field will show up with player 1 on " & _
        "the bottom and player 2 on the top.  Player 1 will use the right and left arrow keys to move " & _
        "his tank and the up arrow key to fire.  Player 2 will use A and D to move and S to fire.  " & _
        "After a hit a confirmation message will show, the Fight Field will disappear, and the new " & _
        "scores will be dispayed on the main screen.  Use Save in the File Menu to save player names, " & _
        "scores, and shot colors.  Use Load to load an old game.", "Instructions")
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        MessageBox.Show("Game made 100% by Sam Porter" & ControlChars.CrLf & "Master of the Universe", "About")
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        ' A cancelled dialog saves nothing, though FileName still holds the last file chosen.
        If Save.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim NewFile As String = Save.FileName
        ' Comparing a String with Nothing also matches an empty name, so nothing is written.
        If NewFile = Nothing Then Exit Sub
        ' FileMode.Create overwrites an existing file. Lines go player1, player2, score1, score2,
        ' the order mnuLoad reads; for example, names A and B with scores 3 and 1 give the lines
        ' A, B, 3, 1.
        Dim fs As New FileStream(NewFile, FileMode.Create, FileAccess.Write)
        Dim sw As New StreamWriter(fs)
        sw.WriteLine(player1)
        sw.WriteLine(player2)
        sw.WriteLine(score1)
        sw.WriteLine(score2)
        sw.Close()
        fs.Close()
    End Sub

    Private Sub mnuLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoad.Click
        If Open.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim NewFile As String = Open.FileName()
        If NewFile = Nothing Then
        Else
            Dim fs As New FileStream(NewFile, FileMode.Open, FileAccess.Read)
            Dim sr As New StreamReader(fs)
            ' Only the fields and labels change here; btnFight copies them into Passer before the
            ' next round. CInt throws if a score line is missing or not numeric.
            player1 = sr.ReadLine
            player2 = sr.ReadLine
            score1 = CInt(sr.ReadLine)
            score2 = CInt(sr.ReadLine)
            sr.Close()
            fs.Close()
            lblP1.Text = player1
            lblP2.Text = player2
            lblScore1.Text = CStr(score1)
            lblScore2.Text = CStr(score2)
        End If
    End Sub

    Private Sub mnuColor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuColor1.Click
        ColorChooser.ShowDialog()
        Color1.Color = ColorChooser.Color
        Passer.SetColor1(Color1)
    End Sub

    Private Sub mnuColor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuColor2.Click
        ' Passer gets the same Pen object again, so the new color reaches it through that shared
        ' Pen.
        ColorChooser.ShowDialog()
        Color2.Color = ColorChooser.Color
        Passer.SetColor2(Color2)
    End Sub
End Class
