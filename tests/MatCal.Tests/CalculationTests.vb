Public Class CalculationTests
    Inherits MainTestBase

    Private Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub TypingCountsAndPricesFillBothTabs()
        Lv1MaterialWindow.NeedCount1.Text = "2"
        Dim root As TreeNode = Assert.Single(Main.TreeView1.Nodes.Cast(Of TreeNode)())
        Assert.Equal("レザー : 2", root.Text)
        Assert.Equal("動物の皮 : 12", Assert.Single(root.Nodes.Cast(Of TreeNode)()).Text)
        Assert.Equal({"動物の皮 : 12"}, Items(Main.ListBox1))

        BaseMaterialWindow.UnitPrice10.Text = "5"
        Assert.Equal("60a", Main.TotalCost.Text)

        BaseMaterialWindow.HaveCount10.Text = "4"
        Assert.Equal({"動物の皮 : 8"}, Items(Main.ListBox2))
        Assert.Equal("40a", Main.TextBox2.Text)
        Assert.Equal("60a", Main.TotalCost.Text)
    End Sub
End Class
