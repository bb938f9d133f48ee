''' <summary>
''' Runs a grid puzzle on a 10 by 10 board of one hundred buttons, where each button's white or
''' black background color is the only game state and nothing is kept in fields. One handler serves
''' every button click. It rebuilds an index array, reads the clicked button's Tag to find its grid
''' position, and flips that cell and each orthogonal neighbour that lies inside the grid. It then
''' scans all cells and announces a win when none is white. The reset menu item rebuilds the same
''' array and paints every cell white, so each game starts from an all-white board and ends when
''' every cell is black.
''' </summary>
Public Class Form1
    Private Sub InstructionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstructionsToolStripMenuItem.Click
        'a messagebox to show the user the instructions.
        MessageBox.Show("Click the box you wish to select. Try to get all of the boxes to be black. Good luck!")
    End Sub

    ''' <summary>
    ''' Builds the same index-to-button array as the click handler, with the same order, so index i
    ''' always holds btn(i + 1) in both places.
    ''' </summary>
    Private Sub ResToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResToolStripMenuItem.Click
        'resets all the buttons to white and focus on the first button.
        Dim myList(99) As System.Windows.Forms.Button

        ' Index i holds the button numbered i + 1, so index 0 is the top-left cell, 9 the
        ' top-right, 90 the bottom-left and 99 the bottom-right. Rows run ten indexes apart, which
        ' is what the neighbour offsets in the click handler rely on.
        myList(0) = btn1
        myList(1) = btn2
        myList(2) = btn3
        myList(3) = btn4
        myList(4) = btn5
        myList(5) = btn6
        myList(6) = btn7
        myList(7) = btn8
        myList(8) = btn9
        myList(9) = btn10
        myList(10) = btn11
        myList(11) = btn12
        myList(12) = btn13
        myList(13) = btn14
        myList(14) = btn15
        myList(15) = btn16
        myList(16) = btn17
        myList(17) = btn18
        myList(18) = btn19
        myList(19) = btn20
        myList(20) = btn21
        myList(21) = btn22
        myList(22) = btn23
        myList(23) = btn24
        myList(24) = btn25
        myList(25) = btn26
        myList(26) = btn27
        myList(27) = btn28
        myList(28) = btn29
        myList(29) = btn30
        myList(30) = btn31
        myList(31) = btn32
        myList(32) = btn33
        myList(33) = btn34
        myList(34) = btn35
        myList(35) = btn36
        myList(36) = btn37
        myList(37) = btn38
        myList(38) = btn39
        myList(39) = btn40
        myList(40) = btn41
        myList(41) = btn42
        myList(42) = btn43
        myList(43) = btn44
        myList(44) = btn45
        myList(45) = btn46
        myList(46) = btn47
        myList(47) = btn48
        myList(48) = btn49
        myList(49) = btn50
        myList(50) = btn51
        myList(51) = btn52
        myList(52) = btn53
        myList(53) = btn54
        myList(54) = btn55
        myList(55) = btn56
        myList(56) = btn57
        myList(57) = btn58
        myList(58) = btn59
        myList(59) = btn60
        myList(60) = btn61
        myList(61) = btn62
        myList(62) = btn63
        myList(63) = btn64
        myList(64) = btn65
        myList(65) = btn66
        myList(66) = btn67
        myList(67) = btn68
        myList(68) = btn69
        myList(69) = btn70
        myList(70) = btn71
        myList(71) = btn72
        myList(72) = btn73
        myList(73) = btn74
        myList(74) = btn75
        myList(75) = btn76
        myList(76) = btn77
        myList(77) = btn78
        myList(78) = btn79
        myList(79) = btn80
        myList(80) = btn81
        myList(81) = btn82
        myList(82) = btn83
        myList(83) = btn84
        myList(84) = btn85
        myList(85) = btn86
        myList(86) = btn87
        myList(87) = btn88
        myList(88) = btn89
        myList(89) = btn90
        myList(90) = btn91
        myList(91) = btn92
        myList(92) = btn93
        myList(93) = btn94
        myList(94) = btn95
        myList(95) = btn96
        myList(96) = btn97
        myList(97) = btn98
        myList(98) = btn99
        myList(99) = btn100

        Dim i As Integer
        ' The loop touches all 100 slots, so every slot must be filled above; an empty slot would
        ' be Nothing and setting its BackColor would throw a NullReferenceException.
        For i = 0 To 99
            myList(i).BackColor = Color.White
        Next
        ' Moving focus to btn1 makes the top-left cell the selected control after a reset,
        ' whichever cell was clicked last.
        btn1.Focus()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Application.Exit ends the whole application's message loop and closes all its forms, not
        ' just this one.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Every one of the hundred buttons is wired to this handler, so sender is the clicked cell.
    ''' Its Tag, not its name, decides which cells flip, so each button's Tag must hold its own
    ''' number from 1 to 100 for the flips to land on the right neighbours.
    ''' </summary>
    Private Sub anyButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btn10.Click, btn11.Click, btn12.Click, btn13.Click, btn14.Click, btn15.Click, btn16.Click, btn17.Click, btn18.Click, btn19.Click, btn20.Click, btn21.Click, btn22.Click, btn23.Click, btn24.Click, btn25.Click, btn26.Click, btn27.Click, btn28.Click, btn29.Click, btn30.Click, btn31.Click, btn32.Click, btn33.Click, btn34.Click, btn35.Click, btn36.Click, btn37.Click, btn38.Click, btn39.Click, btn40.Click, btn41.Click, btn42.Click, btn43.Click, btn44.Click, btn45.Click, btn46.Click, btn47.Click, btn48.Click, btn49.Click, btn50.Click, btn51.Click, btn52.Click, btn53.Click, btn54.Click, btn55.Click, btn56.Click, btn57.Click, btn58.Click, btn59.Click, btn60.Click, btn61.Click, btn62.Click, btn63.Click, btn64.Click, btn65.Click, btn66.Click, btn67.Click, btn68.Click, btn69.Click, btn70.Click, btn71.Click, btn72.Click, btn73.Click, btn74.Click, btn75.Click, btn76.Click, btn77.Click, btn78.Click, btn79.Click, btn80.Click, btn81.Click, btn82.Click, btn83.Click, btn84.Click, btn85.Click, btn86.Click, btn87.Click, btn88.Click, btn89.Click, btn90.Click, btn91.Click, btn92.Click, btn93.Click, btn94.Click, btn95.Click, btn96.Click, btn97.Click, btn98.Click, btn99.Click, btn100.Click

        Dim currentTag As Integer

        ' The array is rebuilt on every click, so nothing but the buttons' colors carries over
        ' from one click to the next.
        Dim myList(99) As System.Windows.Forms.Button

        myList(0) = btn1
        myList(1) = btn2
        myList(2) = btn3
        myList(3) = btn4
        myList(4) = btn5
        myList(5) = btn6
        myList(6) = btn7
        myList(7) = btn8
        myList(8) = btn9
        myList(9) = btn10
        myList(10) = btn11
        myList(11) = btn12
        myList(12) = btn13
        myList(13) = btn14
        myList(14) = btn15
        myList(15) = btn16
        myList(16) = btn17
        myList(17) = btn18
        myList(18) = btn19
        myList(19) = btn20
        myList(20) = btn21
        myList(21) = btn22
        myList(22) = btn23
        myList(23) = btn24
        myList(24) = btn25
        myList(25) = btn26
        myList(26) = btn27
        myList(27) = btn28
        myList(28) = btn29
        myList(29) = btn30
        myList(30) = btn31
        myList(31) = btn32
        myList(32) = btn33
        myList(33) = btn34
        myList(34) = btn35
        myList(35) = btn36
        myList(36) = btn37
        myList(37) = btn38
        myList(38) = btn39
        myList(39) = btn40
        myList(40) = btn41
        myList(41) = btn42
        myList(42) = btn43
        myList(43) = btn44
        myList(44) = btn45
        myList(45) = btn46
        myList(46) = btn47
        myList(47) = btn48
        myList(48) = btn49
        myList(49) = btn50
        myList(50) = btn51
        myList(51) = btn52
        myList(52) = btn53
        myList(53) = btn54
        myList(54) = btn55
        myList(55) = btn56
        myList(56) = btn57
        myList(57) = btn58
        myList(58) = btn59
        myList(59) = btn60
        myList(60) = btn61
        myList(61) = btn62
        myList(62) = btn63
        myList(63) = btn64
        myList(64) = btn65
        myList(65) = btn66
        myList(66) = btn67
        myList(67) = btn68
        myList(68) = btn69
        myList(69) = btn70
        myList(70) = btn71
        myList(71) = btn72
        myList(72) = btn73
        myList(73) = btn74
        myList(74) = btn75
        myList(75) = btn76
        myList(76) = btn77
        myList(77) = btn78
        myList(78) = btn79
        myList(79) = btn80
        myList(80) = btn81
        myList(81) = btn82
        myList(82) = btn83
        myList(83) = btn84
        myList(84) = btn85
        myList(85) = btn86
        myList(86) = btn87
        myList(87) = btn88
        myList(88) = btn89
        myList(89) = btn90
        myList(90) = btn91
        myList(91) = btn92
        myList(92) = btn93
        myList(93) = btn94
        myList(94) = btn95
        myList(95) = btn96
        myList(96) = btn97
        myList(97) = btn98
        myList(98) = btn99
        myList(99) = btn100


        ' winChecks stays False unless the scan after the flips finds no white cell.
        Dim winChecks As Boolean = False
        Dim square As Integer
        Dim currentButton As Button
        currentButton = CType(sender, Button)


        ' Val turns the Tag into a number, and currentTag - 1 is then the clicked cell's index in
        ' myList. In the cases below, currentTag - 2 is the cell to the left, currentTag the cell
        ' to the right, currentTag - 11 the cell above and currentTag + 9 the cell below.
        currentTag = Val(currentButton.Tag)


        ' The cases split by position so that only in-grid neighbours are touched. Edge and corner
        ' cells list fewer offsets than interior cells, which keeps every index within 0 to 99 and
        ' stops a left or right step from wrapping onto another row. Each toggle turns a white
        ' cell black and any other color white.
        Select Case currentTag - 1
            ' Top row without its corners: flips the cell and its left, right and lower
            ' neighbours, with no cell above. Example: btn5 has index 4, so indexes 4, 3, 5 and 14
            ' flip.
            Case 1, 2, 3, 4, 5, 6, 7, 8
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If

                If myList(currentTag - 2).BackColor = Color.White Then
                    myList(currentTag - 2).BackColor = Color.Black
                Else
                    myList(currentTag - 2).BackColor = Color.White
                End If

                If myList(currentTag).BackColor = Color.White Then
                    myList(currentTag).BackColor = Color.Black
                Else
                    myList(currentTag).BackColor = Color.White
                End If

                If myList(currentTag + 9).BackColor = Color.White Then
                    myList(currentTag + 9).BackColor = Color.Black
                Else
                    myList(currentTag + 9).BackColor = Color.White
                End If
            ' Left column without its corners: flips the cell and its right, upper and lower
            ' neighbours. The left step is skipped because index - 1 would be the last cell of the
            ' previous row. Example: btn21 has index 20, so indexes 20, 21, 10 and 30 flip.
            Case 10, 20, 30, 40, 50, 60, 70, 80
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If

                If myList(currentTag).BackColor = Color.White Then
                    myList(currentTag).BackColor = Color.Black
                Else
                    myList(currentTag).BackColor = Color.White
                End If

                If myList(currentTag - 11).BackColor = Color.White Then
                    myList(currentTag - 11).BackColor = Color.Black
                Else
                    myList(currentTag - 11).BackColor = Color.White
                End If

                If myList(currentTag + 9).BackColor = Color.White Then
                    myList(currentTag + 9).BackColor = Color.Black
                Else
                    myList(currentTag + 9).BackColor = Color.White
                End If
            ' Right column without its corners: flips the cell and its left, upper and lower
            ' neighbours. The right step is skipped because index + 1 would be the first cell of
            ' the next row. Example: btn30 has index 29, so indexes 29, 28, 19 and 39 flip.
            Case 19, 29, 39, 49, 59, 69, 79, 89
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If

                If myList(currentTag - 2).BackColor = Color.White Then
                    myList(currentTag - 2).BackColor = Color.Black
                Else
                    myList(currentTag - 2).BackColor = Color.White
                End If

                If myList(currentTag - 11).BackColor = Color.White Then
                    myList(currentTag - 11).BackColor = Color.Black
                Else
                    myList(currentTag - 11).BackColor = Color.White
                End If

                If myList(currentTag + 9).BackColor = Color.White Then
                    myList(currentTag + 9).BackColor = Color.Black
                Else
                    myList(currentTag + 9).BackColor = Color.White
                End If

            ' Bottom row without its corners: flips the cell and its left, right and upper
            ' neighbours. A step down would pass index 99. Example: btn95 has index 94, so indexes
            ' 94, 93, 95 and 84 flip.
            Case 91, 92, 93, 94, 95, 96, 97, 98
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If

                If myList(currentTag - 2).BackColor = Color.White Then
                    myList(currentTag - 2).BackColor = Color.Black
                Else
                    myList(currentTag - 2).BackColor = Color.White
                End If

                If myList(currentTag).BackColor = Color.White Then
                    myList(currentTag).BackColor = Color.Black
                Else
                    myList(currentTag).BackColor = Color.White
                End If

                If myList(currentTag - 11).BackColor = Color.White Then
                    myList(currentTag - 11).BackColor = Color.Black
                Else
                    myList(currentTag - 11).BackColor = Color.White
                End If

            ' Top-left corner: only the cell, its right neighbour and the cell below flip, so btn1
            ' flips indexes 0, 1 and 10.
            Case 0
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If


                If myList(currentTag).BackColor = Color.White Then
                    myList(currentTag).BackColor = Color.Black
                Else
                    myList(currentTag).BackColor = Color.White
                End If

                If myList(currentTag + 9).BackColor = Color.White Then
                    myList(currentTag + 9).BackColor = Color.Black
                Else
                    myList(currentTag + 9).BackColor = Color.White
                End If
            ' Top-right corner: the cell, its left neighbour and the cell below flip, so btn10
            ' flips indexes 9, 8 and 19.
            Case 9
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If

                If myList(currentTag - 2).BackColor = Color.White Then
                    myList(currentTag - 2).BackColor = Color.Black
                Else
                    myList(currentTag - 2).BackColor = Color.White
                End If

                If myList(currentTag + 9).BackColor = Color.White Then
                    myList(currentTag + 9).BackColor = Color.Black
                Else
                    myList(currentTag + 9).BackColor = Color.White
                End If

            ' Bottom-left corner: the cell, its right neighbour and the cell above flip, so btn91
            ' flips indexes 90, 91 and 80.
            Case 90
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If

                If myList(currentTag).BackColor = Color.White Then
                    myList(currentTag).BackColor = Color.Black
                Else
                    myList(currentTag).BackColor = Color.White
                End If

                If myList(currentTag - 11).BackColor = Color.White Then
                    myList(currentTag - 11).BackColor = Color.Black
                Else
                    myList(currentTag - 11).BackColor = Color.White
                End If

            ' Bottom-right corner: the cell, its left neighbour and the cell above flip, so btn100
            ' flips indexes 99, 98 and 89.
            Case 99
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If

                If myList(currentTag - 2).BackColor = Color.White Then
                    myList(currentTag - 2).BackColor = Color.Black
                Else
                    myList(currentTag - 2).BackColor = Color.White
                End If

                If myList(currentTag - 11).BackColor = Color.White Then
                    myList(currentTag - 11).BackColor = Color.Black
                Else
                    myList(currentTag - 11).BackColor = Color.White
                End If

            ' Interior cells flip all five: self, left, right, above and below. Example: btn45 has
            ' index 44, so indexes 44, 43, 45, 34 and 54 flip, which are btn45, btn44, btn46,
            ' btn35 and btn55.
            Case Else
                If myList(currentTag - 1).BackColor = Color.White Then
                    myList(currentTag - 1).BackColor = Color.Black
                Else
                    myList(currentTag - 1).BackColor = Color.White
                End If

                If myList(currentTag - 2).BackColor = Color.White Then
                    myList(currentTag - 2).BackColor = Color.Black
                Else
                    myList(currentTag - 2).BackColor = Color.White
                End If

                If myList(currentTag).BackColor = Color.White Then
                    myList(currentTag).BackColor = Color.Black
                Else
                    myList(currentTag).BackColor = Color.White
                End If

                If myList(currentTag - 11).BackColor = Color.White Then
                    myList(currentTag - 11).BackColor = Color.Black
                Else
                    myList(currentTag - 11).BackColor = Color.White
                End If

                If myList(currentTag + 9).BackColor = Color.White Then
                    myList(currentTag + 9).BackColor = Color.Black
                Else
                    myList(currentTag + 9).BackColor = Color.White
                End If

        End Select

        ' The scan runs after the flips so it sees the new board. It stops at the first white cell
        ' with winChecks False. winChecks ends True only if all 100 cells are non-white, because
        ' every non-white cell sets it True and any white cell clears it and leaves the loop.
        For square = 0 To 99
            If myList(square).BackColor = Color.White Then

                winChecks = False
                Exit For
            Else
                winChecks = True
            End If

        Next square


        If winChecks Then
            ' The board is neither reset nor locked after a win. Clicks keep flipping cells, and
            ' the message appears again whenever a click leaves every cell non-white, until reset
            ' is chosen from the menu.
            MessageBox.Show("You win!!! Select reset under the program menu the restart.")
        End If

    End Sub
End Class
