''' <summary>
''' Tests the Lights Out board, a form of one hundred buttons named btn1 to btn100 in rows of ten,
''' where a square counts as lit when its BackColor is black. Square fetches a button by number, and
''' Black lists the numbers of the black squares. A click flips the square and its neighbours. The
''' win check sets colours directly before one deciding click.
''' </summary>
Public Class LightsOutTests

    Private Shared Function Square(ByVal board As Form, ByVal number As Integer) As Button
        Return DirectCast(board.Controls("btn" & number), Button)
    End Function

    Private Shared Function Black(ByVal board As Form) As IEnumerable(Of Integer)
        ' Numbers come out in ascending order because the range is walked in order.
        Return Enumerable.Range(1, 100).Where(Function(n) Square(board, n).BackColor = Color.Black)
    End Function

    Private Shared Sub OnBoard(ByVal check As Action(Of Final_Project_Lights_out.Form1))
        Ui.Start(GetType(Final_Project_Lights_out.Form1).Assembly,
                 Sub(main) check(DirectCast(main, Final_Project_Lights_out.Form1)))
    End Sub

    <Fact>
    Sub StartShowsWhiteTenByTenBoard()
        OnBoard(Sub(board)
                    Dim squares = board.Controls.OfType(Of Button).ToList()
                    Assert.Equal(100, squares.Count)
                    Assert.All(squares, Sub(b) Assert.Equal(Color.White, b.BackColor))
                End Sub)
    End Sub

    <Fact>
    Sub ClickFlipsSquareAndItsNeighboursAtCornersEdgesAndInside()
        ' The square clicked, then what flips with it: corners, the four edges, and inside.
        Dim cases = {({1, 2, 11}), ({10, 9, 20}), ({91, 81, 92}), ({100, 90, 99}),
                     ({5, 4, 6, 15}), ({41, 31, 51, 42}), ({50, 40, 60, 49}), ({95, 94, 96, 85}),
                     ({45, 44, 46, 35, 55})}
        OnBoard(Sub(board)
                    For Each flips In cases
                        Square(board, flips(0)).PerformClick()
                        ' Each case is sorted to match Black's ascending list; for example, 45
                        ' flips 35 above it, 44 and 46 beside it, and 55 below it.
                        Assert.Equal(flips.OrderBy(Function(n) n), Black(board))
                        ' A second click flips the same squares back, leaving the board white for
                        ' the next case.
                        Square(board, flips(0)).PerformClick()
                        Assert.Empty(Black(board))
                    Next
                End Sub)
    End Sub

    <Fact>
    Sub AllBlackBoardWinsAndOneWhiteSquareDoesNot()
        OnBoard(Sub(board)
                    Using answers As New Dialogs()
                        ' With 55 white, the click on 1 turns 1, 2 and 11 black but leaves 55
                        ' white, so there is no win. With 0, which names no square, the same click
                        ' completes an all-black board.
                        For Each white In {55, 0}
                            For n = 1 To 100
                                Square(board, n).BackColor = If({1, 2, 11, white}.Contains(n), Color.White, Color.Black)
                            Next
                            Square(board, 1).PerformClick()
                        Next
                        ' Only one win message appears, from the all-black round.
                        Assert.Equal({"You win!!! Select reset under the program menu the restart."}, answers.Texts)
                    End Using
                End Sub)
    End Sub

    <Fact>
    Sub ResetTurnsEverySquareWhite()
        OnBoard(Sub(board)
                    ' Two clicks leave black squares for Reset to clear.
                    Square(board, 45).PerformClick()
                    Square(board, 100).PerformClick()
                    board.ResToolStripMenuItem.PerformClick()
                    Assert.Empty(Black(board))
                End Sub)
    End Sub

    <Fact>
    Sub InstructionsShowItsTextAndExitEndsProgram()
        OnBoard(Sub(board)
                    Using answers As New Dialogs()
                        board.InstructionsToolStripMenuItem.PerformClick()
                        Assert.Equal({"Click the box you wish to select. Try to get all of the boxes to be black. Good luck!"}, answers.Texts)
                    End Using
                End Sub)
        ' Exit runs only in the child process.
        Ui.Ending("FinalProjectLightsout.exe", "ExitToolStripMenuItem_Click")
    End Sub
End Class
