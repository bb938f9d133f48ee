Public Class ColtsQuizTests

    <Fact>
    Sub StartShowsTeamMenuWithFiveTeams()
        Ui.Start(GetType(Colts_Championship_Rosters_Quiz.Form1).Assembly,
                 Sub(main)
                     Dim menu = Assert.IsType(Of Colts_Championship_Rosters_Quiz.Form1)(main)
                     Assert.Equal("(Choose One)", menu.cboChooseTeam.Text)
                     Assert.Equal(5, menu.cboChooseTeam.Items.Count)
                 End Sub)
    End Sub
End Class
