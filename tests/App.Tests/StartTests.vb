' The program's start, as My.Application makes it: frmMain with the master database and the map.
Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensTheMasterDatabaseAndShowsCountiesAndStates()
        Dim main = Program.Start()
        Assert.Equal(ConnectionState.Open, mGlobals.cnALNCMaster.State)
        Assert.True(main.hndCounties >= 0 AndAlso main.hndStates > main.hndCounties)
        Assert.True(main.sfCounties.NumShapes > 0)
        Assert.True(main.NewALMANACProjectToolStripMenuItem.Enabled)
    End Sub
End Class
