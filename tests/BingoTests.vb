''' <summary>
''' Drives the Bingo card form in-process: Ui.Start hands each test the program's main form, and the
''' tests then click its controls directly. WithCard deals a fresh card first. Columns groups the
''' tile buttons by letter. Mark sets the draw button's caption to a tile's own call and then clicks
''' the tile, because a tile takes a marker only when its number is the current call. Dialog
''' messages are caught by a Dialogs scope and read from its Texts in the order they opened. Exit is
''' checked only through Ui.Ending, which runs a handler-name step the way Child reads it.
''' </summary>
Public Class BingoTests

    ''' <summary>
    ''' Compared with StartsWith, so the real message may go on after this sentence.
    ''' </summary>
    Private Const Won As String = "Congratulations.  You have won BINGO."

    ''' <summary>
    ''' Index 0 to 4 follows the letters B, I, N, G, O, which Mark and the range checks both rely
    ''' on. The N column lists four tiles, with no btnN3, so the centre square is never checked or
    ''' marked.
    ''' </summary>
    Private Shared Function Columns(ByVal card As Final_Project_2.frmBingo_Game) As Button()()
        Return {({card.btnB1, card.btnB2, card.btnB3, card.btnB4, card.btnB5}),
                ({card.btnI1, card.btnI2, card.btnI3, card.btnI4, card.btnI5}),
                ({card.btnN1, card.btnN2, card.btnN4, card.btnN5}),
                ({card.btnG1, card.btnG2, card.btnG3, card.btnG4, card.btnG5}),
                ({card.btnO1, card.btnO2, card.btnO3, card.btnO4, card.btnO5})}
    End Function

    ''' <summary>Clicks a tile while its own number is the current call, as a player marks it.</summary>
    Private Shared Sub Mark(ByVal card As Final_Project_2.frmBingo_Game, ByVal column As Integer, ByVal tile As Button)
        ' The letter comes from the column index, so column 3 with a tile showing 52 sets the call
        ' to G52 before the click.
        card.btnDraw.Text = "BINGO".Substring(column, 1) & tile.Text
        tile.PerformClick()
    End Sub

    ''' <summary>
    ''' Every test that uses this starts from a dealt card, because the draw button stays disabled
    ''' until New Card is clicked.
    ''' </summary>
    Private Shared Sub WithCard(ByVal check As Action(Of Final_Project_2.frmBingo_Game))
        Ui.Start(GetType(Final_Project_2.frmBingo_Game).Assembly,
                 Sub(main)
                     Dim card = DirectCast(main, Final_Project_2.frmBingo_Game)
                     card.mnuNew_Card.PerformClick()
                     check(card)
                 End Sub)
    End Sub

    <Fact>
    Sub StartShowsBingoCard()
        Ui.Start(GetType(Final_Project_2.frmBingo_Game).Assembly,
                 Sub(main)
                     ' IsType fails unless the main form is exactly this class, and it returns the
                     ' form typed for the checks below.
                     Dim card = Assert.IsType(Of Final_Project_2.frmBingo_Game)(main)
                     Assert.Equal("Click on the program menu to start a new game.", card.lblNewGame.Text)
                     Assert.True(card.btnB1.Visible AndAlso card.btnO5.Visible)
                     ' Drawing is off until a card has been dealt.
                     Assert.False(card.btnDraw.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Sub NewCardDealsFiveDistinctNumbersPerColumnAndClearsMarkers()
        WithCard(Sub(card)
                     ' One tile is marked first, so the next deal has a marker to clear.
                     Mark(card, 0, card.btnB1)
                     Assert.NotNull(card.btnB1.Image)
                     card.mnuNew_Card.PerformClick()
                     Dim tiles = Columns(card)
                     For column = 0 To 4
                         Dim numbers = tiles(column).Select(Function(b) CInt(b.Text)).ToList()
                         ' The count is equal before and after Distinct only if no number repeats
                         ' within the column.
                         Assert.Equal(numbers.Count, numbers.Distinct().Count())
                         Assert.All(numbers, Sub(n) Assert.InRange(n, 15 * column + 1, 15 * column + 15))
                         Assert.All(tiles(column), Sub(b) Assert.Null(b.Image))
                     Next
                     Assert.True(card.btnDraw.Enabled)
                     Assert.True(card.btnBINGO.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Sub DrawCallsNumbersNotCalledBeforeAndChangesDog()
        WithCard(Sub(card)
                     Dim calls As New List(Of String)
                     ' Forty is the most draws allowed before the draw button asks for a new game.
                     For draw = 1 To 40
                         card.btnDraw.PerformClick()
                         Dim called = card.btnDraw.Text
                         Dim number = CInt(called.Substring(1))
                         ' The letter follows from the number: 47 gives (47 - 1) \ 15 = 3, which
                         ' is G, so the call must read G47.
                         Assert.Equal("BINGO".Substring((number - 1) \ 15, 1), called.Substring(0, 1))
                         Assert.DoesNotContain(called, calls)
                         calls.Add(called)
                         ' Button1 must hold an image after every draw.
                         Assert.NotNull(card.Button1.Image)
                     Next
                     ' lblCalled lists every call in draw order, each one followed by CrLf, the
                     ' last one included.
                     Assert.Equal(String.Join(ControlChars.CrLf, calls) & ControlChars.CrLf, card.lblCalled.Text)
                 End Sub)
    End Sub

    <Fact>
    Sub TileTakesMarkerOnlyWhenItIsTheCurrentCall()
        WithCard(Sub(card)
                     Mark(card, 3, card.btnG2)
                     Assert.NotNull(card.btnG2.Image)
                     ' G3 is clicked while G2's call still stands, so it gets no marker.
                     card.btnG3.PerformClick()
                     Assert.Null(card.btnG3.Image)
                     ' This is G3's own number but under the letter B; the letter is part of the
                     ' match, so G3 still stays unmarked.
                     card.btnDraw.Text = "B" & card.btnG3.Text
                     card.btnG3.PerformClick()
                     Assert.Null(card.btnG3.Image)
                 End Sub)
    End Sub

    <Fact>
    Sub FullyMarkedColumnWinsAndOneTileShortDoesNot()
        WithCard(Sub(card)
                     ' Each column gets its own fresh card, so markers left from the previous
                     ' column can't count.
                     For column = 0 To 4
                         card.mnuNew_Card.PerformClick()
                         Dim tiles = Columns(card)(column)
                         ' Skip(1) leaves the top tile unmarked, one short of a full column.
                         For Each tile In tiles.Skip(1)
                             Mark(card, column, tile)
                         Next
                         Using answers As New Dialogs()
                             ' The first claim, one tile short, must be refused; the second, made
                             ' after the last tile is marked, must win.
                             card.btnBINGO.PerformClick()
                             Mark(card, column, tiles(0))
                             card.btnBINGO.PerformClick()
                             ' Texts(0) is the refused claim and Texts(1) is the win, in the order
                             ' the two clicks showed them.
                             Assert.Equal("You do not have a Bingo.", answers.Texts(0))
                             Assert.StartsWith(Won, answers.Texts(1))
                         End Using
                     Next
                 End Sub)
    End Sub

    <Fact>
    Sub FortyFirstDrawAsksForNewGameUntilNewCard()
        WithCard(Sub(card)
                     ' Two rounds check that New Card resets the draw limit as well as the called
                     ' list.
                     For round = 1 To 2
                         Using answers As New Dialogs()
                             For draw = 1 To 40
                                 card.btnDraw.PerformClick()
                             Next
                             ' None of the forty allowed draws opens a dialog.
                             Assert.Empty(answers.Texts)
                             Assert.True(card.btnDraw.Enabled)
                             Dim called = card.lblCalled.Text
                             Dim last = card.btnDraw.Text
                             ' The forty-first draw only shows the message and disables drawing;
                             ' the called list and the shown call stay as they were.
                             card.btnDraw.PerformClick()
                             Assert.Equal({"Please start a new game."}, answers.Texts)
                             Assert.False(card.btnDraw.Enabled)
                             Assert.Equal(called, card.lblCalled.Text)
                             Assert.Equal(last, card.btnDraw.Text)
                         End Using
                         ' New Card turns drawing back on and empties the called list, so the next
                         ' round gets forty draws again.
                         card.mnuNew_Card.PerformClick()
                         Assert.True(card.btnDraw.Enabled)
                         Assert.Equal("", card.lblCalled.Text)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Sub HelpShowsItsTextAndExitEndsProgram()
        ' The form is created and shown here directly, not taken from the program's start.
        Ui.Run(Sub()
                   Dim card As New Final_Project_2.frmBingo_Game
                   card.Show()
                   Using answers As New Dialogs()
                       card.mnuHelp.PerformClick()
                       Assert.StartsWith("To begin the game select New Game in the Program menu.", answers.Texts.Single())
                   End Using
               End Sub)
        ' Exit ends the program, so it runs only through Ui.Ending, with the handler name as its
        ' single step.
        Ui.Ending("FinalProject2.exe", "mnuExit_Click")
    End Sub
End Class
