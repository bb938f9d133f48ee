Public Class CansTests

    <Fact>
    Sub StartShowsShelfWithTwelveCans()
        Ui.Start(GetType(ObveVan.frmFinal).Assembly,
                 Sub(main)
                     Dim game = Assert.IsType(Of ObveVan.frmFinal)(main)
                     Assert.Equal("12", game.lblAnswer.Text)
                     Assert.NotNull(game.picShelf.Image)
                 End Sub)
    End Sub
End Class
