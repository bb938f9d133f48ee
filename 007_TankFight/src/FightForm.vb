''' <summary>
''' Runs one round of a two-player tank duel. On load it takes the names, scores and pens from
''' Passer, and tmrMove polls the keyboard on each tick to slide both tanks sideways and call Shoot.
''' Shoot only switches on a player's shot timer. That timer's tick handler moves the shot, draws it
''' on the surface Shoot created and calls Hit on contact. Hit stops every timer, raises the
''' winner's score, writes both scores back to Passer and replaces this form with a new TankFight.
''' </summary>
Public Class FightForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The shot timers have no Handles clause, so these two lines are the only link between
        ' their ticks and the handlers; without them a shot never moves.
        AddHandler tmrMoveShot1.Tick, AddressOf tmrMoveShot1_Tick
        AddHandler tmrMoveShot2.Tick, AddressOf tmrMoveShot2_Tick
    End Sub

#Region " Declarations "
    Private Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short
    Const KEY_TOGGLED As Int16 = &H1S
    Const KEY_DOWN As Int16 = &H1000S

    ''' <summary>
    ''' Created by Shoot and used by both shot handlers; the shot timers only start inside Shoot, so
    ''' it is set before any tick draws on it.
    ''' </summary>
    Dim formSurface As Graphics
    ''' <summary>
    ''' Placeholder pens; FightForm_Load replaces both with the ones stored in Passer.
    ''' </summary>
    Dim Color1 As New Pen(Color.Black, 15)
    Dim Color2 As New Pen(Color.Black, 15)
    ''' <summary>
    ''' Same width as the shot pens, so redrawing a segment with it covers the whole width of the
    ''' line.
    ''' </summary>
    Dim Eraser As New Pen(Color.White, 15)
    Dim player1 As String
    Dim player2 As String
    ''' <summary>
    ''' Scores are kept as text here, converted with CDbl in Hit and with CInt before going back to
    ''' Passer.
    ''' </summary>
    Dim score1 As String
    Dim score2 As String
    ''' <summary>
    ''' The tip of each shot in flight; Empty while that player has no shot on the field.
    ''' </summary>
    Dim shot1 As Point
    Dim shot2 As Point

#End Region

#Region " Functions & Subs "
    ''' <summary>
    ''' A new Graphics is created on each call. Re-enabling a running timer changes nothing, and the
    ''' tick only starts a fresh shot when the old one is Empty, so each player has at most one shot
    ''' on the field. Holding the fire key calls this on every tick without effect.
    ''' </summary>
    Public Sub Shoot(ByVal shooter As Integer)
        formSurface = CreateGraphics()
        If shooter = 1 Then
            tmrMoveShot1.Enabled = True
        End If
        If shooter = 2 Then
            tmrMoveShot2.Enabled = True
        End If

    End Sub

    Private Sub Hit(ByVal who As Integer)
        Dim pwn As Integer
        ' The fight is over: nothing moves or fires while the hit is shown, and the other shot in
        ' flight can no longer hit.
        tmrMoveShot1.Enabled = False
        tmrMoveShot2.Enabled = False
        tmrMove.Enabled = False
        Randomize()
        ' Rnd returns a value in [0, 1), so this gives 1 to 4; for example Rnd = 0.6 gives
        ' Int(3.4) = 3, the third message.
        pwn = Int(4 * Rnd() + 1)

        If who = 2 Then
            ' The text is converted to a number, incremented and stored back as text: "2" becomes
            ' 3 and then "3".
            score2 = CDbl(score2) + 1
            Select Case pwn
                Case 1
                    MessageBox.Show(player2 & " complety pwns " & player1, "Pwnage")
                Case 2
                    MessageBox.Show(player2 & " gives " & player1 & " a swift kick in the pants.", "Pwnage")
                Case 3
                    MessageBox.Show(player2 & " shows " & player1 & " who wears the pants in this family.", "Pwnage")
                Case 4
                    MessageBox.Show(player2 & " takes " & player1 & " down to the very last city where the grass is green and the girls are pretty.", "Pwnage")
            End Select
        End If
        If who = 1 Then
            score1 = CDbl(score1) + 1
            Select Case pwn
                Case 1
                    MessageBox.Show(player1 & " complety pwns " & player2, "Pwnage")
                Case 2
                    MessageBox.Show(player1 & " gives " & player2 & " a swift kick in the pants.", "Pwnage")
                Case 3
                    MessageBox.Show(player1 & " shows " & player2 & " who wears the pants in this family.", "Pwnage")
                Case 4
                    MessageBox.Show(player1 & " takes " & player2 & " down to the very last city where the grass is green and the girls are pretty.", "Pwnage")
            End Select
        End If

        ' Both scores go back to Passer before this form is disposed, because FightForm_Load reads
        ' them from there at the start of the next fight.
        Passer.SetScore1(CInt(score1))
        Passer.SetScore2(CInt(score2))
        ' Dispose does not raise Closed, so a hit returns to the main screen without the
        ' running-away message, and the field's timers go with it.
        Dim main As New TankFight
        main.Show()
        Me.Dispose()
    End Sub

#End Region

#Region " Events "
    ''' <summary>
    ''' Moves tank 1's shot up one step: the last step is erased and the next drawn in player 1's
    ''' colour. A shot that meets tank 2 is a hit; one that leaves the field ends.
    ''' </summary>
    Private Sub tmrMoveShot1_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        If shot1.IsEmpty Then
            ' First tick of a shot: it starts at the centre of tank 1's top edge, with nothing to
            ' erase yet. For example, Left 100, Width 50 and Top 300 give (125, 300), and after
            ' the step below the segment from 295 to 305 is drawn.
            shot1 = New Point(picTank1.Left + picTank1.Width \ 2, picTank1.Top)
        Else
            formSurface.DrawLine(Eraser, shot1.X, shot1.Y, shot1.X, shot1.Y + 10)
        End If
        shot1.Y = shot1.Y - 5
        ' A shot that passes the top edge ends, which lets player 1 fire again.
        If shot1.Y < 0 Then
            tmrMoveShot1.Enabled = False
            shot1 = Point.Empty
        ElseIf shot1.Y <= picTank2.Bottom And shot1.X >= picTank2.Left And shot1.X <= picTank2.Right Then
            ' The previous segment was already erased at the top of this tick, so nothing of this
            ' shot is left on the field.
            shot1 = Point.Empty
            Hit(1)
        Else
            formSurface.DrawLine(Color1, shot1.X, shot1.Y, shot1.X, shot1.Y + 10)
        End If
    End Sub

    ''' <summary>
    ''' Moves tank 2's shot down one step, as tmrMoveShot1_Tick does for tank 1.
    ''' </summary>
    Private Sub tmrMoveShot2_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        If shot2.IsEmpty Then
            shot2 = New Point(picTank2.Left + picTank2.Width \ 2, picTank2.Bottom)
        Else
            ' Tank 2's segment trails above its tip, from Y - 10 to Y, mirroring tank 1's.
            formSurface.DrawLine(Eraser, shot2.X, shot2.Y - 10, shot2.X, shot2.Y)
        End If
        shot2.Y = shot2.Y + 5
        ' A shot that passes the bottom of the client area ends, which lets player 2 fire again.
        If shot2.Y > ClientSize.Height Then
            tmrMoveShot2.Enabled = False
            shot2 = Point.Empty
        ElseIf shot2.Y >= picTank1.Top And shot2.X >= picTank1.Left And shot2.X <= picTank1.Right Then
            shot2 = Point.Empty
            Hit(2)
        Else
            formSurface.DrawLine(Color2, shot2.X, shot2.Y - 10, shot2.X, shot2.Y)
        End If
    End Sub

    Private Sub tmrMove_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrMove.Tick
        Dim left1 As Integer
        Dim left2 As Integer
        ' Both start positions are read once, so each step is measured from the position at the
        ' start of this tick. Holding Right and Left together at Left 100 ends at 95, because the
        ' Left branch overwrites the +5 with 100 - 5.
        left1 = picTank1.Left
        left2 = picTank2.Left
        ' GetKeyState is polled on every tick instead of waiting for key events, so both players
        ' can hold keys at the same time.
        If GetKeyState(Keys.Right) And KEY_DOWN Then
            ' The bound is checked before the 5-pixel step, so a tank can pass 425, or 0 on the
            ' left, by up to 4 pixels.
            If picTank1.Left < 425 Then
                picTank1.Left = left1 + 5
            End If
        End If
        If GetKeyState(Keys.Left) And KEY_DOWN Then
            If picTank1.Left > 0 Then
                picTank1.Left = left1 - 5
            End If
        End If
        If GetKeyState(Keys.D) And KEY_DOWN Then
            If picTank2.Left < 425 Then
                picTank2.Left = left2 + 5
            End If
        End If
        If GetKeyState(Keys.A) And KEY_DOWN Then
            If picTank2.Left > 0 Then
                picTank2.Left = left2 - 5
            End If
        End If
        ' Player 1 fires with Up and player 2 with S; both can fire in the same tick.
        If GetKeyState(Keys.Up) And KEY_DOWN Then
            Shoot(1)
        End If
        If GetKeyState(Keys.S) And KEY_DOWN Then
            Shoot(2)
        End If

    End Sub

    Private Sub FightForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Hit disposes the form without raising Closed, so this message only appears when the
        ' round ends with no hit and no score change.
        MessageBox.Show("You are running away from a fight you weenies", "Weenies")

        Dim main As New TankFight
        main.Show()
    End Sub

    Private Sub FightForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        score1 = CStr(Passer.GetScore1)
        score2 = CStr(Passer.GetScore2)
        player1 = Passer.GetPlayer1
        player2 = Passer.GetPlayer2
        ' The pens are taken from Passer as object references, so this form draws with the same
        ' Pen objects that Passer holds.
        Color1 = Passer.GetColor1
        Color2 = Passer.GetColor2

        lblPlayer1.Text = player1
        lblPlayer2.Text = player2
        ' Movement starts here; shots wait for Shoot to enable their own timers.
        tmrMove.Enabled = True
        tmrShoot.Enabled = True
    End Sub
#End Region

End Class
