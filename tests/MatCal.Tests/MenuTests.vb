Public Class MenuTests
    Inherits MainTestBase

    <Fact>
    Public Sub ExitAnsweredWithCancelLeavesTheProgramRunning()
        Main.Show()
        Dim asked As Form = Answering(Press("Cancel"), Sub() Main.MenuItem7.PerformClick())
        Assert.Equal("確認", asked.Text)
        Assert.False(Main.IsDisposed)
        Assert.True(Main.Visible)
    End Sub
End Class
