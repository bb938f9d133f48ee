Public Class RobotArenaTests

    <Fact>
    Sub StartShowsMainWindowWithStartGame()
        Ui.Start(GetType(ixsaTia.frmParent).Assembly,
                 Sub(main)
                     Dim parent = Assert.IsType(Of ixsaTia.frmParent)(main)
                     Assert.Equal("BririNo", parent.Text)
                     Assert.Equal("Start Game", parent.btnStart.Text)
                 End Sub)
    End Sub
End Class
