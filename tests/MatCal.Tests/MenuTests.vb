''' <summary>
''' Checks the Exit and version information menu items through the message boxes they open.
''' Cancelling Exit must keep Main shown and undisposed. The version box must show the title and the
''' program assembly's version.
''' </summary>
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

    <Fact>
    Public Sub VersionInformationShowsTheTitleAndTheAssemblysVersion()
        Dim message As String = Nothing
        Dim shown As Form = Answering(
            Sub(box)
                ' Reads the shown text from the box's non-public msgbox_text field by reflection,
                ' before pressing OK closes the box.
                message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or
                                                      Reflection.BindingFlags.NonPublic).GetValue(box))
                Press("OK")(box)
            End Sub,
            Sub() Main.MenuItem20.PerformClick())

        Assert.Equal("バージョン情報", shown.Text)
        Assert.Contains("材料計算機", message)
        Assert.Contains(GetType(Main).Assembly.GetName().Version.ToString(), message)
    End Sub
End Class
