Public Class LightsOutTests

    <Fact>
    Sub StartShowsWhiteTenByTenBoard()
        Ui.Start(GetType(Final_Project_Lights_out.Form1).Assembly,
                 Sub(main)
                     Dim squares = Assert.IsType(Of Final_Project_Lights_out.Form1)(main).Controls.OfType(Of Button).ToList()
                     Assert.Equal(100, squares.Count)
                     Assert.All(squares, Sub(b) Assert.Equal(Color.White, b.BackColor))
                 End Sub)
    End Sub
End Class
