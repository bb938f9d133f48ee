Public Class frmBingo_Game

    ''' <summary>
    ''' InitializeComponent must run before any control is used, since it creates every button and
    ''' label the handlers touch.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' An upper bound of 75 gives 76 elements, indexed 0 through 75.
    ''' </summary>
    Private SubGameButton(75) As ButtonDrawn
    ''' <summary>
    ''' An upper bound of 24 gives 25 elements, indexed 0 through 24.
    ''' </summary>
    Private GameButton(24) As TileClicked
    ''' <summary>
    ''' Draws made on the current card; mnuNew_Card sets it back to 0.
    ''' </summary>
    Private DrawCounter As Integer
    ' Create structure to hold information about a button 
    Structure ButtonDrawn
        ''' <summary>
        ''' Boolean fields of a new structure start as False.
        ''' </summary>
        Dim HasBeenDrawn As Boolean
    End Structure
    ' Create structure to hold information about clicking the button 
    Structure TileClicked
        Dim HasMarker As Boolean
    End Structure
    ''' <summary>
    ''' Fills the B, I, N, G and O columns with five distinct numbers each, from 1 to 15, 16 to 30,
    ''' 31 to 45, 46 to 60 and 61 to 75, and removes all markers. Calling it again replaces every
    ''' tile number.
    ''' </summary>
    Private Sub mnuNew_Card_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew_Card.Click
        ' Subrogram name: mnuNew_Card
        ' Purpose: This subprogram begins a new BINGO card and assigns 24 buttons 
        '          random numbers
        ' Date Created: April 2
        '******************************************************************************
        Dim RandomOne, RandomTwo, RandomThree, RandomFour, RandomFive As Integer
        Dim Buttons() As Button = {btnB1, btnB2, btnB3, btnB4, btnB5, btnI1, btnI2, _
        btnI3, btnI4, btnI5, btnN1, btnN2, btnN4, btnN5, btnG1, btnG2, btnG3, btnG4, _
        btnG5, btnO1, btnO2, btnO3, btnO4, btnO5}
        ' Create array that holds the buttons of the card
        '******************************************************************************

        'Set
        lblNewGame.Text = Nothing
        ' Replacing the call with "DRAW" means no tile can match until the next draw, since a
        ' tile's handler compares this text against its letter plus its number, such as "B7".
        btnDraw.Text = "DRAW"
        ' Draw and BINGO start disabled in the designer, so a card must be filled before either
        ' can be used.
        btnDraw.Enabled = True
        btnBINGO.Enabled = True
        ' A new card starts a fresh draw of the 75 numbers, with no markers but the free centre.
        ReDim GameButton(24)
        GameButton(12).HasMarker = True
        ReDim SubGameButton(75)
        DrawCounter = 0
        lblCalled.Text = Nothing

        'call SUB GetFiveDifferentRandomIntegers
        GetFiveDifferentRandomIntegers(1, 15, RandomOne, RandomTwo, RandomThree, RandomFour, RandomFive)

        'Generate B set random numbers
        btnB1.Text = RandomOne
        ' Assigning the Integer converts it to plain digits, such as "7" rather than "07", which
        ' is the same form btnDraw_Click uses for calls.
        btnB2.Text = RandomTwo
        btnB3.Text = RandomThree
        btnB4.Text = RandomFour
        btnB5.Text = RandomFive
        'Clear B set images
        btnB1.Image = Nothing
        ' Clearing the images removes markers left from the previous card.
        btnB2.Image = Nothing
        btnB3.Image = Nothing
        btnB4.Image = Nothing
        btnB5.Image = Nothing

        'call SUB GetFiveDifferentRandomIntegers
        GetFiveDifferentRandomIntegers(16, 30, RandomOne, RandomTwo, RandomThree, RandomFour, RandomFive)

        'Generate I set random numbers
        btnI1.Text = RandomOne
        btnI2.Text = RandomTwo
        btnI3.Text = RandomThree
        btnI4.Text = RandomFour
        btnI5.Text = RandomFive
        'Clear I set images
        btnI1.Image = Nothing
        btnI2.Image = Nothing
        btnI3.Image = Nothing
        btnI4.Image = Nothing
        btnI5.Image = Nothing

        'call SUB GetFiveDifferentRandomIntegers
        GetFiveDifferentRandomIntegers(31, 45, RandomOne, RandomTwo, RandomThree, RandomFour, RandomFive)

        'Generate N set random numbers
        btnN1.Text = RandomOne
        ' The N column has four tiles, and the center position at 152,192 is held by Button1,
        ' which shows the dog images. RandomThree is drawn by the shared routine but has no tile
        ' here.
        btnN2.Text = RandomTwo
        btnN4.Text = RandomFour
        btnN5.Text = RandomFive
        'Clear N set images
        btnN1.Image = Nothing
        btnN2.Image = Nothing
        btnN4.Image = Nothing
        btnN5.Image = Nothing

        'call SUB GetFiveDifferentRandomIntegers
        GetFiveDifferentRandomIntegers(46, 60, RandomOne, RandomTwo, RandomThree, RandomFour, RandomFive)

        'Generate G set random numbers
        btnG1.Text = RandomOne
        btnG2.Text = RandomTwo
        btnG3.Text = RandomThree
        btnG4.Text = RandomFour
        btnG5.Text = RandomFive
        'Clear G set images
        btnG1.Image = Nothing
        btnG2.Image = Nothing
        btnG3.Image = Nothing
        btnG4.Image = Nothing
        btnG5.Image = Nothing

        'call SUB GetFiveDifferentRandomIntegers
        GetFiveDifferentRandomIntegers(61, 75, RandomOne, RandomTwo, RandomThree, RandomFour, RandomFive)

        'Generate O set random numbers
        btnO1.Text = RandomOne
        btnO2.Text = RandomTwo
        btnO3.Text = RandomThree
        btnO4.Text = RandomFour
        btnO5.Text = RandomFive
        'Clear O set images
        btnO1.Image = Nothing
        btnO2.Image = Nothing
        btnO3.Image = Nothing
        btnO4.Image = Nothing
        btnO5.Image = Nothing

    End Sub

    Function RandomInteger(ByVal LowInteger As Integer, ByVal HighInteger As Integer) As Integer
        ' Fucntion name: RandomInteger
        ' Purpose:  This functions returns a random number 
        ' Date Created: April 13
        '******************************************************************************
        Randomize()
        ' Gives an integer from LowInteger to HighInteger inclusive. With 1 and 15, a Rnd of 0
        ' gives 1 and a Rnd of 0.999 gives Int(14.985) + 1 = 15. HighInteger must not be below
        ' LowInteger.
        RandomInteger = Int((HighInteger - LowInteger + 1) * Rnd()) + LowInteger
    End Function

    ''' <summary>
    ''' Fills the five ByRef integers with distinct values from LowInteger to HighInteger inclusive.
    ''' The range must hold at least five values or the loop below never ends; every card column
    ''' passes fifteen.
    ''' </summary>
    Sub GetFiveDifferentRandomIntegers(ByVal LowInteger As Integer, ByVal HighInteger As Integer, ByRef IntegerOne As Integer, ByRef IntegerTwo As Integer, ByRef IntegerThree As Integer, ByRef IntegerFour As Integer, ByRef IntegerFive As Integer)
        ' Subprogram name: GetFiveDifferentRandomIntegers
        ' Purpose: This subprogram checks random integers against each other 
        ' Date Created: April 9
        '******************************************************************************

        'Generates random numbers for each integer of each button
        IntegerOne = RandomInteger(LowInteger, HighInteger)

        ' IntegerOne is kept, and the other four are redrawn together on each pass until all ten
        ' pairs differ, so one clash among them discards all four.
        Do
            'Do loop checks each integer againts each other
            IntegerTwo = RandomInteger(LowInteger, HighInteger)
            IntegerThree = RandomInteger(LowInteger, HighInteger)
            IntegerFour = RandomInteger(LowInteger, HighInteger)
            IntegerFive = RandomInteger(LowInteger, HighInteger)
        Loop Until IntegerTwo <> IntegerOne And IntegerOne <> IntegerThree _
                                            And IntegerOne <> IntegerFour _
                                        And IntegerOne <> IntegerFive _
                                        And IntegerTwo <> IntegerThree _
                                        And IntegerTwo <> IntegerFour _
                                        And IntegerTwo <> IntegerFive _
                                        And IntegerThree <> IntegerFour _
                                        And IntegerThree <> IntegerFive _
                                    And IntegerFour <> IntegerFive

    End Sub

    Sub ChangeDog(ByRef btnDog As System.Windows.Forms.Button)
        ' Subprogram name: ChangeDog
        ' Purpose: This subprogram changes the dog when the button is clicked 
        ' Date Created: April 28
        '******************************************************************************
        Static DogNumber As Integer

        ' DogNumber is Static, so it persists between calls. Starting from 0, the images run Dog1
        ' to Dog6, then Dog0, then Dog1 again.
        DogNumber = DogNumber + 1
        If DogNumber > 6 Then DogNumber = 0

        ' The file name is relative, so it is looked up in the current working directory.
        ' Image.FromFile throws FileNotFoundException if the file is missing, and the file stays
        ' locked while the image is in use, so the last dog is disposed once the new one shows.
        Dim OldDog As System.Drawing.Image = btnDog.Image
        btnDog.Image = System.Drawing.Image.FromFile("Dog" & CStr(DogNumber) & ".gif")
        If OldDog IsNot Nothing Then OldDog.Dispose()

    End Sub

    Sub GetLetter(ByRef Letter As Char)
        ' Subprogram name: GetLetter
        ' Purpose: This subprogram selects a letter and stores the 
        '          value in letter 
        ' Date Created: April 9
        '******************************************************************************
        Dim RandomLetter As Integer

        Randomize()
        RandomLetter = 1
        'case randomletter
        Select Case RandomLetter
            'Case 1 letter equals B
            Case 1
                Letter = "B"c
                'Case 2 letter equals I
            Case 2
                Letter = "I"c
                'Case 3 letter equals N
            Case 3
                Letter = "N"c
                'Case 4 letter equals G
            Case 4
                Letter = "G"c
                'Case 5 letter equals O
            Case 5
                Letter = "O"c
        End Select
    End Sub

    ''' <summary>
    ''' Marks this tile only while the current call is "B" plus this tile's number, for example call
    ''' "B7" with tile text "7". Clicks before that number is drawn, or after the next draw replaces
    ''' the call, do nothing, as the help text describes.
    ''' </summary>
    Private Sub btnB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB1.Click
        ' Subprogram name: btnB1_Click
        ' Purpose: This sets a small marker when the B set buttons are clicked
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("B" + btnB1.Text) Then
            ' red.bmp is also a relative path, and it is loaded again on every matching click.
            btnB1.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(0).HasMarker = True
        End If
    End Sub

    ''' <summary>
    ''' This handler and each tile handler below follow the same rule as btnB1_Click, using the
    ''' tile's own column letter.
    ''' </summary>
    Private Sub btnB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB2.Click
        ' Subprogram name: btnB2_Click
        ' Purpose: This sets a small marker when the B set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("B" + btnB2.Text) Then
            btnB2.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(1).HasMarker = True
        End If
    End Sub

    Private Sub btnB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB3.Click
        ' Subprogram name: btnB3_Click
        ' Purpose: This sets a small marker when the B set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("B" + btnB3.Text) Then
            btnB3.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(2).HasMarker = True
        End If
    End Sub

    Private Sub btnB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB4.Click
        ' Subprogram name: btnB4_Click
        ' Purpose: This sets a small marker when the B set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("B" + btnB4.Text) Then
            btnB4.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(3).HasMarker = True
        End If
    End Sub

    Private Sub btnB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB5.Click
        ' Subprogram name: btnB5_Click
        ' Purpose: This sets a small marker when the B set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("B" + btnB5.Text) Then
            btnB5.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(4).HasMarker = True
        End If
    End Sub

    Private Sub btnG1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG1.Click
        ' Subprogram name: btnG1_Click1
        ' Purpose: This sets a small marker when the G set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("G" + btnG1.Text) Then
            btnG1.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(15).HasMarker = True
        End If
    End Sub

    Private Sub btnG2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG2.Click
        ' Subprogram name: btnG2_Click1
        ' Purpose: This sets a small marker when the G set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("G" + btnG2.Text) Then
            btnG2.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(16).HasMarker = True
        End If
    End Sub

    Private Sub btnG3_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG3.Click
        ' Subprogram name: btnG3_Click1
        ' Purpose: This sets a small marker when the G set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("G" + btnG3.Text) Then
            btnG3.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(17).HasMarker = True
        End If
    End Sub

    Private Sub btnG4_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG4.Click
        ' Subprogram name: btnG4_Click1
        ' Purpose: This sets a small marker when the G set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("G" + btnG4.Text) Then
            btnG4.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(18).HasMarker = True
        End If
    End Sub

    Private Sub btnG5_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG5.Click
        ' Subprogram name: btnG5_Click1
        ' Purpose: This sets a small marker when the G set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("G" + btnG5.Text) Then
            btnG5.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(19).HasMarker = True
        End If
    End Sub

    Private Sub btnI2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI2.Click
        ' Subprogram name: btnI2_Click1
        ' Purpose: This sets a small marker when the I set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("I" + btnI2.Text) Then
            btnI2.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(6).HasMarker = True
        End If
    End Sub
    Private Sub btnI1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI1.Click
        ' Subprogram name: btnI1_Click1
        ' Purpose: This sets a small marker when the I set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("I" + btnI1.Text) Then
            btnI1.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(5).HasMarker = True
        End If
    End Sub

    Private Sub btnI3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI3.Click
        ' Subprogram name: btnI3_Click
        ' Purpose: This sets a small marker when the I set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("I" + btnI3.Text) Then
            btnI3.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(7).HasMarker = True
        End If
    End Sub

    Private Sub btnI4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI4.Click
        ' Subprogram name: btnI4_Click
        ' Purpose: This sets a small marker when the I set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("I" + btnI4.Text) Then
            btnI4.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(8).HasMarker = True
        End If
    End Sub

    Private Sub btnI5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI5.Click
        ' Subprogram name: btnI5_Click
        ' Purpose: This sets a small marker when the I set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("I" + btnI5.Text) Then
            btnI5.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(9).HasMarker = True
        End If
    End Sub

    Private Sub btnN1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN1.Click
        ' Subprogram name: btnN1_Click
        ' Purpose: This sets a small marker when the N set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("N" + btnN1.Text) Then
            btnN1.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(10).HasMarker = True
        End If
    End Sub

    Private Sub btnN2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN2.Click
        ' Subprogram name: btnN2_Click
        ' Purpose: This sets a small marker when the N set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("N" + btnN2.Text) Then
            btnN2.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(11).HasMarker = True
        End If
    End Sub

    Private Sub btnN4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN4.Click
        ' Subprogram name: btnN4_Click
        ' Purpose: This sets a small marker when the N set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("N" + btnN4.Text) Then
            btnN4.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(13).HasMarker = True
        End If
    End Sub

    Private Sub btnN5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN5.Click
        ' Subprogram name: btnN5_Click
        ' Purpose: This sets a small marker when the N set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("N" + btnN5.Text) Then
            btnN5.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(14).HasMarker = True
        End If
    End Sub

    Private Sub btnO1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO1.Click
        ' Subprogram name: btnO1_Click
        ' Purpose: This sets a small marker when the O set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("O" + btnO1.Text) Then
            btnO1.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(20).HasMarker = True
        End If
    End Sub

    Private Sub btnO2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO2.Click
        ' Subprogram name: btnO2_Click
        ' Purpose: This sets a small marker when the O set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("O" + btnO2.Text) Then
            btnO2.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(21).HasMarker = True
        End If
    End Sub

    Private Sub btnO3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO3.Click
        ' Subprogram name: btnO3_Click
        ' Purpose: This sets a small marker when the O set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("O" + btnO3.Text) Then
            btnO3.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(22).HasMarker = True
        End If
    End Sub

    Private Sub btnO4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO4.Click
        ' Subprogram name: btnO4_Click
        ' Purpose: This sets a small marker when the O set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("O" + btnO4.Text) Then
            btnO4.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(23).HasMarker = True
        End If
    End Sub

    Private Sub btnO5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO5.Click
        ' Subprogram name: btnO5_Click
        ' Purpose: This sets a small marker when the O set buttons are clicked 
        ' Date Created: April 29
        '******************************************************************************

        'Button Clicked
        If btnDraw.Text = ("O" + btnO5.Text) Then
            btnO5.Image = System.Drawing.Image.FromFile("red.bmp")
            GameButton(24).HasMarker = True
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once, without running the form's closing events.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' Subprogram name: mnuExit_Click
        ' Purpose: This subprogram stops the program when the exit menu item is 
        '          clicked
        ' Date Created: April 9
        '******************************************************************************

        End
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        ' Subprogram name: mnuHelp_Click
        ' Purpose: This subrogram displays a help menu when the help menu item is clicked
        ' Date Created: April 28
        '******************************************************************************

        MessageBox.Show("To begin the game select New Game in the Program menu.  " & _
        "Notice that by doing this the buttons are enabled and the bingo tiles now " & _
        "feature numbers.  Press DRAW to draw a tile. As you may have found, you " & _
        "cannot click on tiles BEFORE or AFTER they are drawn, so double check " & _
        "before you draw again.  The buttons at the right of the screen will " & _
        "change color as the corresponding tile is drawn. If you have five markers" & _
        " in a row, click the BINGO button.  You may then redeem your prize.")
    End Sub

    Private Sub btnBINGO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBINGO.Click
        ' Subprogram name: btnBINGO_Click
        ' Purpose: This subprogram tests all combinations of markers for a bingo win 
        ' Date Created: April 28
        '******************************************************************************
        Dim b_Set() As Button = {btnB1, btnB2, btnB3, btnB4, btnB5}
        Dim i_Set() As Button = {btnI1, btnI2, btnI3, btnI4, btnI5}
        Dim n_Set() As Button = {btnN1, btnN2, btnN4, btnN5}
        Dim g_Set() As Button = {btnG1, btnG2, btnG3, btnG4, btnG5}
        Dim o_Set() As Button = {btnO1, btnO2, btnO3, btnO4, btnO5}

        'Create called array that holds five objects in the form of buttons

        Dim btnTest As Button
        ' Create variable for test purposes

        Dim ButtonWasDrawn(24) As Boolean
        ' Create array which holds boolean values for different buttons

        btnTest = sender
        ' Convert sender into button

        '******************************************************************************'
        'Test B - Column for bingo
        If GameButton(0).HasMarker And GameButton(1).HasMarker And _
            GameButton(2).HasMarker And GameButton(3).HasMarker And _
            GameButton(4).HasMarker Then
            MessageBox.Show("Congratulations.  You have won BINGO.  Winning cards " & _
            "must be validated by the Tooth Fairy and conform to her game rules.  " & _
            "Prizes can be redeemed at either The, North Pole or Nowhere, USA in " & _
            "the next fraction of a second.  All BINGO winners must have an excellent " & _
            "sense of humor.  Always remember to PLAY RESPONSIBLY.")
            'Test I - Column for bingo
        ElseIf GameButton(5).HasMarker And GameButton(6).HasMarker And _
            GameButton(7).HasMarker And GameButton(8).HasMarker And _
            GameButton(9).HasMarker Then
            MessageBox.Show("Congratulations.  You have won BINGO.  Winning cards " & _
            "must be validated by the Tooth Fairy and conform to her game rules.  " & _
            "Prizes can be redeemed at either The, North Pole or Nowhere, USA in " & _
            "the next fraction of a second.  All BINGO winners must have an excellent " & _
            "sense of humor.  Always remember to PLAY RESPONSIBLY.")
            'Test N - Column for bingo
        ElseIf GameButton(10).HasMarker And GameButton(11).HasMarker And _
            GameButton(12).HasMarker And GameButton(13).HasMarker And _
            GameButton(14).HasMarker Then
            MessageBox.Show("Congratulations.  You have won BINGO.  Winning cards " & _
            "must be validated by the Tooth Fairy and conform to her game rules.  " & _
            "Prizes can be redeemed at either The, North Pole or Nowhere, USA in " & _
            "the next fraction of a second.  All BINGO winners must have an excellent " & _
            "sense of humor.  Always remember to PLAY RESPONSIBLY.")
            'Test G - Column for bingo
        ElseIf GameButton(15).HasMarker And GameButton(16).HasMarker And _
            GameButton(17).HasMarker And GameButton(18).HasMarker And _
            GameButton(19).HasMarker Then
            MessageBox.Show("Congratulations.  You have won BINGO.  Winning cards " & _
            "must be validated by the Tooth Fairy and conform to her game rules.  " & _
            "Prizes can be redeemed at either The, North Pole or Nowhere, USA in " & _
            "the next fraction of a second.  All BINGO winners must have an excellent " & _
            "sense of humor.  Always remember to PLAY RESPONSIBLY.")
            'Test O - Column for bingo
        ElseIf GameButton(20).HasMarker And GameButton(21).HasMarker And _
            GameButton(22).HasMarker And GameButton(23).HasMarker And _
            GameButton(24).HasMarker Then
            MessageBox.Show("Congratulations.  You have won BINGO.  Winning cards " & _
            "must be validated by the Tooth Fairy and conform to her game rules.  " & _
            "Prizes can be redeemed at either The, North Pole or Nowhere, USA in " & _
            "the next fraction of a second.  All BINGO winners must have an excellent " & _
            "sense of humor.  Always remember to PLAY RESPONSIBLY.")
            'Test if no bingo
        Else
            MessageBox.Show("You do not have a Bingo.")
            'Sorry display if no bingo
        End If
        'BINGO
    End Sub


    ''' <summary>
    ''' Picks a number not called before, shows it on this button as the current call, and adds it
    ''' to the called list. The button stays disabled until mnuNew_Card runs.
    ''' </summary>
    Private Sub btnDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDraw.Click
        ' Subprogram name: btnDraw_Click
        ' Purpose: This subprogram starts the game and changes the dog for each draw
        ' Date Created: April 28
        '******************************************************************************

        Dim MinimumSubscript As Integer
        Dim MaximumSubscript As Integer
        Dim RandomSubscript As Integer
        ' Create variables which hold the min & max for the array, and the random 
        ' number

        MaximumSubscript = 75
        ' Set the maximum for the array

        '******************************************************************************

        DrawCounter += 1
        If DrawCounter > 40 Then
            ' Increase the counter by one every time the draw button is clicked until
            ' the counter is over 40 draws
            MessageBox.Show("Please start a new game.")
            ' Display that a new game must be started
            btnDraw.Enabled = False
            ' Disable the draw button when new game is needed
            Exit Sub
        End If
        ' The center tile's dog changes on every draw, before the new number is picked.
        ChangeDog(Button1)
        ' Call the function changing dog

        Randomize()
        ' Rnd returns at least 0 and less than 1, so Int(Rnd() * 75) yields 0 to 74; for example
        ' 0.5 gives 37. The loop below redraws until it finds a subscript not yet flagged, and the
        ' flag is then set, so each subscript is called at most once on a card. mnuNew_Card clears
        ' the flags, and a click past the 40th draws nothing, so a free subscript is always left.
        RandomSubscript = Int(Rnd() * MaximumSubscript)
        'Set random subscript to random integer
        While SubGameButton(RandomSubscript).HasBeenDrawn = True
            'while subscriptUsed = true then
            RandomSubscript = Int(Rnd() * MaximumSubscript)
        End While
        'end while
        SubGameButton(RandomSubscript).HasBeenDrawn = True

        ' The five cases split subscripts 0 to 74 into blocks of fifteen. These blocks match the
        ' card columns built in mnuNew_Card: B 1 to 15, I 16 to 30, N 31 to 45, G 46 to 60 and O
        ' 61 to 75. The call text is the letter followed directly by the number, with no space or
        ' padding, because each tile handler marks only when this text equals its letter plus its
        ' own Text. Subscript 37 gives "N38", which matches an N tile showing 38.
        Select Case RandomSubscript
            Case 0 To 14
                ' The + is evaluated before the & concatenation, so subscript 6 becomes the number
                ' 7 and the text "B7".
                btnDraw.Text = "B" & RandomSubscript + 1
            Case 15 To 29
                btnDraw.Text = "I" & RandomSubscript + 1
            Case 30 To 44
                btnDraw.Text = "N" & RandomSubscript + 1
            Case 45 To 59
                btnDraw.Text = "G" & RandomSubscript + 1
            Case 60 To 74
                ' Subscript 74 gives "O75", the highest number on any card.
                btnDraw.Text = "O" & RandomSubscript + 1
        End Select


        ' Calls are appended one per line in draw order, and the narrow, tall label holds that
        ' list.
        lblCalled.Text = lblCalled.Text & btnDraw.Text & ControlChars.CrLf

    End Sub

End Class
