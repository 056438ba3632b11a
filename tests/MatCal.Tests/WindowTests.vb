''' <summary>
''' Checks that each material window's menu item and toolbar button stay in step with its
''' visibility, and that top-most mode is switched on all eight windows together.
''' </summary>
Public Class WindowTests
    Inherits MainTestBase

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    <InlineData(6)>
    <InlineData(7)>
    Public Sub MenuToolbarAndCloseBoxShowAndHideAMaterialWindow(ByVal number As Integer)
        Dim window As Form = MaterialWindows()(number - 1)
        Dim menuItem As MenuItem = Main.MenuItem9.MenuItems(number - 1)
        ' Toolbar buttons 7 to 13 belong to windows 1 to 7, while the menu items use the index
        ' number − 1.
        Dim button As ToolBarButton = Main.ToolBar1.Buttons(number + 6)
        Dim agree As Action(Of Boolean) =
            Sub(shown)
                Assert.Equal(shown, window.Visible)
                Assert.Equal(shown, menuItem.Checked)
                Assert.Equal(shown, button.Pushed)
            End Sub

        menuItem.PerformClick()
        agree(True)
        menuItem.PerformClick()
        agree(False)
        ClickToolBar(number + 6)
        agree(True)
        ' The close box only hides the window, so it is not disposed and its button can show it
        ' again.
        window.Close()
        agree(False)
        Assert.False(window.IsDisposed)
        ClickToolBar(number + 6)
        agree(True)
    End Sub

    <Fact>
    Public Sub TopMostTogglesAllEightWindows()
        Dim windows As Form() = MaterialWindows().Concat({Main}).ToArray()
        ' Toolbar button 5 and MenuItem18 both toggle top-most, for Main and the seven material
        ' windows alike.
        ClickToolBar(5)
        Assert.All(windows, Sub(w) Assert.True(w.TopMost))
        Assert.True(Main.MenuItem18.Checked)
        Assert.True(Main.ToolBar1.Buttons(5).Pushed)

        Main.MenuItem18.PerformClick()
        Assert.All(windows, Sub(w) Assert.False(w.TopMost))
        Assert.False(Main.MenuItem18.Checked)
        Assert.False(Main.ToolBar1.Buttons(5).Pushed)
    End Sub
End Class
