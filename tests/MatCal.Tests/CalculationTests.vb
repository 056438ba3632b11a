''' <summary>
''' Checks the cost calculation by typing into the material windows' boxes, which makes Main rebuild
''' its tree, both material lists and its cost boxes. TreeView1 and ListBox1 hold the whole need
''' broken down to base materials, while ListBox2 and TextBox2 hold only what the owned counts leave
''' to buy. TotalCost prices the whole need. Amounts are read back as shown text, with an "a" suffix
''' and ja-JP digit grouping.
''' </summary>
Public Class CalculationTests
    Inherits MainTestBase

    <Fact>
    Public Sub TypingCountsAndPricesFillBothTabs()
        Lv1MaterialWindow.NeedCount1.Text = "2"
        Dim root As TreeNode = Assert.Single(Main.TreeView1.Nodes.Cast(Of TreeNode)())
        Assert.Equal("レザー : 2", root.Text)
        ' Two of the first Lv1 item break down into 12 of the base item, six each, so at the price
        ' 5 set below the total is 12 × 5 = 60a.
        Assert.Equal("動物の皮 : 12", Assert.Single(root.Nodes.Cast(Of TreeNode)()).Text)
        Assert.Equal({"動物の皮 : 12"}, Items(Main.ListBox1))

        BaseMaterialWindow.UnitPrice10.Text = "5"
        Assert.Equal("60a", Main.TotalCost.Text)

        ' Owning 4 leaves 12 − 4 = 8 to buy, so the remaining cost is 8 × 5 = 40a, while the total
        ' stays at 60a.
        BaseMaterialWindow.HaveCount10.Text = "4"
        Assert.Equal({"動物の皮 : 8"}, Items(Main.ListBox2))
        Assert.Equal("40a", Main.TextBox2.Text)
        Assert.Equal("60a", Main.TotalCost.Text)
    End Sub

    ''' <summary>
    ''' In the second row the Lv1 price is 0, so the cost comes from the base item: 3 × 6 × 7 =
    ''' 126a. In the third row, owning 4 of 10 leaves 6 × 100 = 600a.
    ''' </summary>
    <Theory>
    <InlineData(3, 3, 100, 0, "300a", "0a")>
    <InlineData(3, 3, 0, 7, "126a", "0a")>
    <InlineData(10, 4, 100, 0, "1,000a", "600a")>
    Public Sub RemainingCostChargesOnlyWhatStockLeavesToBuy(ByVal need As Integer, ByVal owned As Integer, ByVal leatherPrice As Integer,
                                                            ByVal hidePrice As Integer, ByVal total As String, ByVal remaining As String)
        Lv1MaterialWindow.UnitPrice1.Text = leatherPrice.ToString()
        BaseMaterialWindow.UnitPrice10.Text = hidePrice.ToString()
        Lv1MaterialWindow.HaveCount1.Text = owned.ToString()
        Lv1MaterialWindow.NeedCount1.Text = need.ToString()

        Assert.Equal(total, Main.TotalCost.Text)
        Assert.Equal(remaining, Main.TextBox2.Text)
    End Sub

    ''' <summary>
    ''' A need of 45 rounds up to 60, which is three batches of twenty, so each part is three times
    ''' a batch's amount: 3 × 2 = 6 and 3 × 25 = 75 in the first row, and 3 × 20 = 60 and 3 × 15 =
    ''' 45 in the second.
    ''' </summary>
    <Theory>
    <InlineData(3, "強化糸 : 45", "鋼鉄 : 6", "糸 : 75")>
    <InlineData(4, "金属繊維 : 45", "強化糸 : 60", "シルバー : 45")>
    Public Sub BatchRecipesRoundTheNeedUpToWholeBatchesOfTwenty(ByVal window As Integer, ByVal root As String, ByVal first As String, ByVal second As String)
        ' Window 3 is Lv2MaterialWindow and window 4 is Lv4MaterialWindow, following the same
        ' numbering MaterialWindows uses.
        Dim need As NumericUpDown = If(window = 3, Lv2MaterialWindow.NeedCount1, Lv4MaterialWindow.NeedCount1)
        need.Text = "45"

        Dim node As TreeNode = Main.TreeView1.Nodes(0)
        Assert.Equal(root, node.Text)
        Assert.Equal({first, second}, node.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
    End Sub

    <Fact>
    Public Sub OtherMaterialsArePricedDirectlyAsNeedTimesPrice()
        OtherMaterialWindow.UnitPrice12.Text = "10"
        OtherMaterialWindow.NeedCount12.Text = "3"
        Assert.Equal({"Dグレードクリスタル : 3"}, Items(Main.ListBox1))
        Assert.Equal("30a", Main.TotalCost.Text)

        OtherMaterialWindow.HaveCount12.Text = "1"
        Assert.Equal({"Dグレードクリスタル : 2"}, Items(Main.ListBox2))
        Assert.Equal("20a", Main.TextBox2.Text)

        ' Owning more than the need leaves nothing to buy, so the list empties and the cost shows
        ' 0a rather than a negative amount.
        OtherMaterialWindow.HaveCount12.Text = "5"
        Assert.Empty(Main.ListBox2.Items)
        Assert.Equal("0a", Main.TextBox2.Text)
    End Sub

    <Theory>
    <InlineData(1, 20)>
    <InlineData(2, 5)>
    <InlineData(3, 7)>
    <InlineData(4, 9)>
    <InlineData(5, 4)>
    <InlineData(6, 4)>
    <InlineData(7, 12)>
    Public Sub AnEmptiedOrNonNumericPriceGetsItsStoredPriceBack(ByVal window As Integer, ByVal row As Integer)
        Dim price As Control = FindControl(MaterialWindows()(window - 1), "UnitPrice" & row)
        price.Text = "37"

        ' Because 37 was stored first, both the empty text and the non-numeric text must be
        ' replaced by it.
        price.Text = ""
        Assert.Equal("37", price.Text)
        price.Text = "abc"
        Assert.Equal("37", price.Text)
    End Sub
End Class
