Public Class StartTests
    Inherits MainTestBase

    <Fact>
    Public Sub StartCreatesTheSevenMaterialWindowsHidden()
        Dim windows As Form() = {BaseMaterialWindow, Lv1MaterialWindow, Lv2MaterialWindow, Lv4MaterialWindow,
                                 Lv6MaterialWindow, SmithMaterialWindow, OtherMaterialWindow}
        Assert.Same(Main, MainWindow)
        For Each w As Form In windows
            Assert.NotNull(w)
            Assert.False(w.Visible)
        Next
        Assert.Equal(7, windows.Distinct().Count())
    End Sub
End Class
