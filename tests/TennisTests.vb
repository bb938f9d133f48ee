Public Class TennisTests

    <Fact>
    Sub StartShowsTwoPlayersToChoose()
        Ui.Start(GetType(Final_Tennis.Form2).Assembly,
                 Sub(main)
                     Dim choice = Assert.IsType(Of Final_Tennis.Form2)(main)
                     Assert.Equal("Roger Federer", choice.btnFederer.Text)
                     Assert.Equal("Rafael Nadal", choice.btnNadal.Text)
                 End Sub)
    End Sub
End Class
