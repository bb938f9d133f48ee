''' <summary>
''' Holds the state shared between the forms for the whole run: both players' names, scores and shot
''' pens, plus a first-run flag. FightForm reads it on load and writes the scores back after a hit,
''' so the setters must run before a fight opens. Until they are set, scores are 0, names are
''' Nothing and both pens are AliceBlue, 15 wide.
''' </summary>
Module Passer
    Private score1 As Integer
    Private score2 As Integer
    Private player1 As String
    Private player2 As String
    ''' <summary>
    ''' Starts True; SetFirstTime can only clear it, and nothing here sets it back.
    ''' </summary>
    Private firstTime As Boolean = True
    Private Color1 As New Pen(Color.AliceBlue, 15)
    Private Color2 As New Pen(Color.AliceBlue, 15)

    Public Sub SetScore1(ByVal score As Integer)
        score1 = score
    End Sub
    Public Sub SetScore2(ByVal score As Integer)
        score2 = score
    End Sub
    Public Sub SetPlayer1(ByVal player As String)
        player1 = player
    End Sub
    Public Sub SetPlayer2(ByVal player As String)
        player2 = player
    End Sub
    Public Sub SetColor1(ByVal color As Pen)
        Color1 = color
    End Sub
    Public Sub SetColor2(ByVal color As Pen)
        Color2 = color
    End Sub
    Public Sub SetFirstTime()
        firstTime = False
    End Sub

    Public Function GetScore1() As Integer
        Return score1
    End Function
    Public Function GetScore2() As Integer
        Return score2
    End Function
    Public Function GetPlayer1() As String
        Return player1
    End Function
    Public Function GetPlayer2() As String
        Return player2
    End Function
    Public Function GetColor1() As Pen
        Return Color1
    End Function
    Public Function GetColor2() As Pen
        Return Color2
    End Function
    Public Function GetFirstTime() As Boolean
        Return firstTime
    End Function

End Module
