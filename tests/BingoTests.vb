Public Class BingoTests

    <Fact>
    Sub StartShowsBingoCard()
        Ui.Start(GetType(Final_Project_2.frmBingo_Game).Assembly,
                 Sub(main)
                     Dim card = Assert.IsType(Of Final_Project_2.frmBingo_Game)(main)
                     Assert.Equal("Click on the program menu to start a new game.", card.lblNewGame.Text)
                     Assert.True(card.btnB1.Visible AndAlso card.btnO5.Visible)
                     Assert.False(card.btnDraw.Enabled)
                 End Sub)
    End Sub
End Class
