''' <summary>
''' Checks that creating Main makes it MainWindow and creates seven distinct material windows, all
''' hidden until shown.
''' </summary>
Public Class StartTests
    Inherits MainTestBase

    <Fact>
    Public Sub StartCreatesTheSevenMaterialWindowsHidden()
        Dim windows As Form() = MaterialWindows()
        Assert.Same(Main, MainWindow)
        For Each w As Form In windows
            Assert.NotNull(w)
            Assert.False(w.Visible)
        Next
        Assert.Equal(7, windows.Distinct().Count())
    End Sub
End Class
