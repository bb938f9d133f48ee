''' <summary>
''' Walks the bear questionnaire through its four forms. The colour, size and age screens each store
''' the choice in Module1, hide themselves and show the next screen. The result screen builds its
''' sentence and pictures from the stored values. Tests either start the program and follow the
''' whole chain, or seed Module1 with SetColor, SetSize and SetAge and open one later screen
''' directly. Exit paths are driven through Ui.Ending, one run per screen.
''' </summary>
Public Class RenraTraTests

    ''' <summary>
    ''' Ui.Start launches this assembly, found through the colour form's type, in the tests that
    ''' begin at the start screen.
    ''' </summary>
    Private Shared ReadOnly Program As System.Reflection.Assembly = GetType(RenraTra.frmBearInfo).Assembly

    <Fact>
    Sub StartShowsColourQuestion()
        Ui.Start(Program, Sub(main)
                              Dim colour = Assert.IsType(Of RenraTra.frmBearInfo)(main)
                              Assert.Equal("What color is your bear?", colour.lblWhatColor.Text)
                          End Sub)
    End Sub

    <Fact>
    Sub ColourPictureRecordsColourAndOpensSizeScreen()
        Ui.Start(Program, Sub(main)
                              ' The picture is clicked, not its label: picBrownBear stores Brown,
                              ' and the colour screen is hidden rather than left beside the size
                              ' screen.
                              Ui.Raise(DirectCast(main, RenraTra.frmBearInfo).picBrownBear, "Click")
                              Assert.Equal("Brown", RenraTra.Module1.GetColor())
                              Assert.False(main.Visible)
                              Assert.NotNull(Ui.Visible(GetType(RenraTra.frmBearInfo2)))
                          End Sub)
    End Sub

    <Fact>
    Sub SizePictureRecordsSizeAndOpensAgeScreen()
        Ui.Run(Sub()
                   ' Opened on its own, with no colour chosen first, the size screen still stores
                   ' its choice.
                   Dim size As New RenraTra.frmBearInfo2
                   size.Show()
                   Ui.Raise(size.picLargeBear, "Click")
                   Assert.Equal("Large", RenraTra.Module1.GetSize())
                   Assert.False(size.Visible)
                   Assert.NotNull(Ui.Visible(GetType(RenraTra.frmBearInfo3)))
               End Sub)
    End Sub

    <Fact>
    Sub AgeLabelRecordsAgeAndOpensResult()
        Ui.Run(Sub()
                   ' Colour and size are set beforehand so that the result screen this click opens
                   ' has all three values.
                   RenraTra.Module1.SetColor("White")
                   RenraTra.Module1.SetSize("Small")
                   Dim age As New RenraTra.frmBearInfo3
                   age.Show()
                   ' On the age screen the choice is a label, lblOldBear, not a picture; clicking
                   ' it stores Old.
                   Ui.Raise(age.lblOldBear, "Click")
                   Assert.Equal("Old", RenraTra.Module1.GetAge())
                   Assert.False(age.Visible)
                   Assert.NotNull(Ui.Visible(GetType(RenraTra.frmBearInfo4)))
               End Sub)
    End Sub

    <Fact>
    Sub ResultGivesChoicesInLowerCaseWithTheirPictures()
        Ui.Start(Program, Sub(main)
                              ' Each next screen is found as the visible instance of its form
                              ' type.
                              Ui.Raise(DirectCast(main, RenraTra.frmBearInfo).picBrownBear, "Click")
                              Ui.Raise(DirectCast(Ui.Visible(GetType(RenraTra.frmBearInfo2)), RenraTra.frmBearInfo2).picLargeBear, "Click")
                              Ui.Raise(DirectCast(Ui.Visible(GetType(RenraTra.frmBearInfo3)), RenraTra.frmBearInfo3).lblMiddleAged, "Click")
                              Dim result = DirectCast(Ui.Visible(GetType(RenraTra.frmBearInfo4)), RenraTra.frmBearInfo4)
                              ' The stored choices appear lower-cased: Brown reads brown, Large
                              ' reads large, and the middle-aged label reads middle aged. There
                              ' are two spaces before It.
                              Assert.Equal("The color of your bear is brown and your bear is a large sized bear.  It is middle aged.", result.lblYourBearInfo.Text)
                              Assert.NotNull(result.picBearColorInfo.Image)
                              Assert.NotNull(result.picBearSizeInfo.Image)
                              Assert.NotNull(result.picBearAgeInfo.Image)
                          End Sub)
    End Sub

    <Fact>
    Sub RestartShowsColourScreenAndSecondRoundShowsItsChoices()
        Ui.Run(Sub()
                   RenraTra.Module1.SetColor("Black")
                   RenraTra.Module1.SetSize("Small")
                   RenraTra.Module1.SetAge("New")
                   Dim result As New RenraTra.frmBearInfo4
                   result.Show()
                   ' Restart hides the result screen and brings back a colour screen, so a second
                   ' round runs through all three choices again.
                   result.btnRestart.PerformClick()
                   Assert.False(result.Visible)
                   Dim colour = DirectCast(Ui.Visible(GetType(RenraTra.frmBearInfo)), RenraTra.frmBearInfo)
                   Ui.Raise(colour.picWhiteBear, "Click")
                   Ui.Raise(DirectCast(Ui.Visible(GetType(RenraTra.frmBearInfo2)), RenraTra.frmBearInfo2).picMediumBear, "Click")
                   Ui.Raise(DirectCast(Ui.Visible(GetType(RenraTra.frmBearInfo3)), RenraTra.frmBearInfo3).lblOldBear, "Click")
                   Dim second = DirectCast(Ui.Visible(GetType(RenraTra.frmBearInfo4)), RenraTra.frmBearInfo4)
                   ' Only the second round's choices appear, so Black, Small and New were
                   ' replaced, not added to.
                   Assert.Equal("The color of your bear is white and your bear is a medium sized bear.  It is old.", second.lblYourBearInfo.Text)
               End Sub)
    End Sub

    <Fact>
    Sub HoverShowsHintAndPutsOtherLabelsBack()
        Ui.Run(Sub()
                   Dim colour As New RenraTra.frmBearInfo
                   colour.Show()
                   ' The second hover turns lblBrown into the hint and puts lblBlack's text back;
                   ' lblWhite and the question label are untouched.
                   Ui.Raise(colour.lblBlack, "MouseHover")
                   Ui.Raise(colour.lblBrown, "MouseHover")
                   Assert.Equal({"Black", "Click the picture.", "White", "What color is your bear?"},
                                {colour.lblBlack.Text, colour.lblBrown.Text, colour.lblWhite.Text, colour.lblWhatColor.Text})

                   Dim size As New RenraTra.frmBearInfo2
                   size.Show()
                   Ui.Raise(size.lblWhatSize, "MouseHover")
                   Ui.Raise(size.lblLarge, "MouseHover")
                   Assert.Equal({"Small", "Medium", "Click the picture.", "What size is your bear?"},
                                {size.lblSmall.Text, size.lblMedium.Text, size.lblLarge.Text, size.lblWhatSize.Text})

                   Dim age As New RenraTra.frmBearInfo3
                   age.Show()
                   ' The age hint labels start empty; after two hovers only the last one shows
                   ' text and the other is empty again.
                   Ui.Raise(age.lblNewChange, "MouseHover")
                   Ui.Raise(age.lblOldChange, "MouseHover")
                   Assert.Equal({"", "", "An antique?", "How long have you had your bear?"},
                                {age.lblNewChange.Text, age.lblMiddleChange.Text, age.lblOldChange.Text, age.lblHowOld.Text})
               End Sub)
    End Sub

    <Fact>
    Sub ExitEndsProgramFromEveryScreen()
        ' Each call reaches one screen through its handlers, then uses that screen's exit;
        ' btnEnd_Click on the result screen is a fifth way out.
        Ui.Ending("RenraTra.exe", "mnuExit1_Click")
        Ui.Ending("RenraTra.exe", "picBlackBear_Click", "mnuExit2_Click")
        Ui.Ending("RenraTra.exe", "picBlackBear_Click", "picSmallBear_Click", "mnuExit3_Click")
        Ui.Ending("RenraTra.exe", "picBlackBear_Click", "picSmallBear_Click", "lblNewBear_Click", "mnuExit4_Click")
        Ui.Ending("RenraTra.exe", "picBlackBear_Click", "picSmallBear_Click", "lblNewBear_Click", "btnEnd_Click")
    End Sub
End Class
