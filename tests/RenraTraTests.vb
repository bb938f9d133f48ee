Public Class RenraTraTests

    <Fact>
    Sub StartShowsColourQuestion()
        Ui.Start(GetType(RenraTra.frmBearInfo).Assembly,
                 Sub(main)
                     Dim colour = Assert.IsType(Of RenraTra.frmBearInfo)(main)
                     Assert.Equal("What color is your bear?", colour.lblWhatColor.Text)
                 End Sub)
    End Sub

    <Fact>
    Sub ExitEndsProgram()
        Ui.Ending("RenraTra.exe", "mnuExit_Click")
    End Sub
End Class
