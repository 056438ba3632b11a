''' <summary>
''' Checks that closing Main writes price.config into the current folder, and that a new Main
''' restores from it the prices, which material windows are shown along with their menu checks, and
''' the window positions. Only the prices that were set come back; an unset one reads 0.
''' </summary>
Public Class SettingsTests
    Inherits MainTestBase

    <Fact>
    Public Sub ClosingSavesPricesOpenWindowsAndPositionsForTheNextStart()
        Main.Show()
        Main.Location = New Drawing.Point(210, 120)
        BaseMaterialWindow.UnitPrice1.Text = "11"
        OtherMaterialWindow.UnitPrice12.Text = "22"
        ' MenuItem11 and MenuItem16 show windows 2 and 7, Lv1 and Other, which matches the checked
        ' pattern expected below.
        Main.MenuItem11.PerformClick()
        Main.MenuItem16.PerformClick()
        Lv1MaterialWindow.Location = New Drawing.Point(123, 45)
        OtherMaterialWindow.Location = New Drawing.Point(321, 54)

        Main.Close()
        Assert.True(File.Exists("price.config"))

        Main = New Main()
        Assert.Equal("11", BaseMaterialWindow.UnitPrice1.Text)
        Assert.Equal("22", OtherMaterialWindow.UnitPrice12.Text)
        Assert.Equal("0", Lv1MaterialWindow.UnitPrice1.Text)
        Assert.Equal({False, True, False, False, False, False, True},
                     Main.MenuItem9.MenuItems.Cast(Of MenuItem)().Take(7).Select(Function(m) m.Checked).ToArray())
        Assert.True(Lv1MaterialWindow.Visible)
        Assert.True(OtherMaterialWindow.Visible)
        Assert.False(BaseMaterialWindow.Visible)
        Assert.Equal(New Drawing.Point(123, 45), Lv1MaterialWindow.Location)
        Assert.Equal(New Drawing.Point(321, 54), OtherMaterialWindow.Location)
        Assert.Equal(New Drawing.Point(210, 120), Main.Location)
    End Sub
End Class
