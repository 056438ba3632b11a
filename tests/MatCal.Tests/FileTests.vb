''' <summary>
''' Checks the New, Open, Save As, overwrite save and text output commands, each started from the
''' menu or toolbar, with its confirm or file dialog answered through Answering. Counts are set
''' directly on the NumericUpDown boxes, saved into a .mcl file in the test's own folder, zeroed by
''' New and read back by Open. New clears counts but keeps prices. An opened file name serves
''' overwrite save until New forgets it. A file holding a type from another assembly is refused both
''' by Open and, when placed as price.config, by a starting Main.
''' </summary>
Public Class FileTests
    Inherits MainTestBase

    ''' <summary>
    ''' Collects every NumericUpDown of the seven windows; the price boxes are not among them, since
    ''' the New test finds all of these zeroed while UnitPrice12 keeps its 9.
    ''' </summary>
    Private Function CountBoxes() As NumericUpDown()
        Return MaterialWindows().SelectMany(Function(w) w.Controls.OfType(Of NumericUpDown)()).ToArray()
    End Function

    <Fact>
    Public Sub NewAsksThenZeroesEveryCountAndKeepsPrices()
        Dim boxes As NumericUpDown() = CountBoxes()
        Assert.Equal(2 * 61, boxes.Length)
        For Each box As NumericUpDown In boxes
            box.Value = 3
        Next
        OtherMaterialWindow.UnitPrice12.Text = "9"

        ' Toolbar button 0 and MenuItem2 both run New; answering its confirm with Cancel must
        ' leave all 122 boxes at 3.
        Dim asked As Form = Answering(Press("Cancel"), Sub() ClickToolBar(0))
        Assert.Equal("確認", asked.Text)
        Assert.All(boxes, Sub(b) Assert.Equal(3D, b.Value))

        Answering(Press("OK"), Sub() Main.MenuItem2.PerformClick())
        Assert.All(boxes, Sub(b) Assert.Equal(0D, b.Value))
        Assert.Equal("9", OtherMaterialWindow.UnitPrice12.Text)
    End Sub

    <Fact>
    Public Sub SaveAsThenOpenBringsTheCountsBackIntoTheSameBoxes()
        Dim file As String = Path.Combine(Folder, "counts.mcl")
        BaseMaterialWindow.NeedCount1.Value = 11
        Lv4MaterialWindow.HaveCount5.Value = 22
        OtherMaterialWindow.HaveCount12.Value = 33
        ' MenuItem6 is Save As, MenuItem2 is New and MenuItem4 is Open, and each is answered
        ' through its own dialog.
        Answering(ChooseFile(file), Sub() Main.MenuItem6.PerformClick())
        Assert.True(IO.File.Exists(file))
        Answering(Press("OK"), Sub() Main.MenuItem2.PerformClick())
        Assert.Equal(0D, OtherMaterialWindow.HaveCount12.Value)

        Answering(ChooseFile(file), Sub() Main.MenuItem4.PerformClick())
        Assert.Equal(11D, BaseMaterialWindow.NeedCount1.Value)
        Assert.Equal(22D, Lv4MaterialWindow.HaveCount5.Value)
        Assert.Equal(33D, OtherMaterialWindow.HaveCount12.Value)
        ' Boxes that were zero before saving must still be zero, so each saved value has to return
        ' to its own box rather than a neighbouring one.
        Assert.Equal(0D, BaseMaterialWindow.HaveCount1.Value)
        Assert.Equal(0D, OtherMaterialWindow.NeedCount12.Value)
    End Sub

    <Fact>
    Public Sub OverwriteSaveAfterOpenWritesTheOpenedFileWithoutAsking()
        Dim file As String = Path.Combine(Folder, "opened.mcl")
        Lv1MaterialWindow.NeedCount1.Value = 2
        ' Toolbar button 2 is overwrite save; with no file opened yet it shows a file dialog, so a
        ' dialog must be seen here.
        Dim asked As Form = Answering(ChooseFile(file), Sub() ClickToolBar(2))
        Assert.NotNull(asked)
        Answering(Press("OK"), Sub() ClickToolBar(0))
        Answering(ChooseFile(file), Sub() ClickToolBar(1))
        Assert.Equal(2D, Lv1MaterialWindow.NeedCount1.Value)

        Lv1MaterialWindow.NeedCount1.Value = 5
        ' After Open (button 1) the file name is known, so the save writes without a dialog and
        ' Answering returns Nothing, which means Press is never run.
        Assert.Null(Answering(Press("Cancel"), Sub() ClickToolBar(2)))

        Answering(Press("OK"), Sub() ClickToolBar(0))
        Answering(ChooseFile(file), Sub() ClickToolBar(1))
        Assert.Equal(5D, Lv1MaterialWindow.NeedCount1.Value)

        Answering(Press("OK"), Sub() ClickToolBar(0))
        ' New forgets the opened file, so overwrite save asks for a file again, and Cancel closes
        ' that dialog.
        Assert.NotNull(Answering(Press("Cancel"), Sub() ClickToolBar(2)))
    End Sub

    <Fact>
    Public Sub TextOutputWritesBothTreesAndListsInShiftJis()
        Dim file As String = Path.Combine(Folder, "result.txt")
        Lv2MaterialWindow.NeedCount1.Value = 20
        BaseMaterialWindow.HaveCount2.Value = 5

        Answering(ChooseFile(file), Sub() ClickToolBar(3))
        ' Code page 932 is Shift JIS; carriage returns are dropped so the expected blocks can be
        ' joined with line feeds alone.
        Dim text As String = IO.File.ReadAllText(file, System.Text.Encoding.GetEncoding(932)).Replace(vbCr, "")

        Dim full As String = String.Join(vbLf, "[全必要材料]", "-材料組成-", "強化糸 : 20",
            "　├鋼鉄 : 2", "　｜├研磨剤 : 10", "　｜└鉄鉱石 : 10", "　└糸 : 25", "", "-基本素材に直した必要材料-",
            "糸 : 25", "研磨剤 : 10", "鉄鉱石 : 10")
        ' Owning 5 of base row 2 turns its 25 into 20, in both the tree and the list, while every
        ' other line matches the full block.
        Dim remaining As String = String.Join(vbLf, "[残りの必要材料]", "-材料組成-", "強化糸 : 20",
            "　├鋼鉄 : 2", "　｜├研磨剤 : 10", "　｜└鉄鉱石 : 10", "　└糸 : 20", "", "-基本素材に直した必要材料-",
            "糸 : 20", "研磨剤 : 10", "鉄鉱石 : 10")
        Assert.Contains(full, text)
        Assert.Contains(remaining, text)
    End Sub

    <Fact>
    Public Sub FilesHoldingAnotherAssemblysTypeAreRefused()
        Dim file As String = Path.Combine(Folder, "foreign.mcl")
        Using stream As New FileStream(file, FileMode.Create)
            Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            ' Foreign belongs to this test assembly, so the file has the .mcl name but holds a
            ' type that is not the program's.
            formatter.Serialize(stream, New Foreign())
        End Using
        Assert.Throws(Of Runtime.Serialization.SerializationException)(
            Sub() Answering(ChooseFile(file), Sub() Main.MenuItem4.PerformClick()))

        ' The relative path lands in the current folder, which is the test's folder, so a new Main
        ' reads these same bytes while it starts.
        IO.File.Copy(file, "price.config")
        Assert.Throws(Of Runtime.Serialization.SerializationException)(Function() New Main())
        ' The Main that failed to start is left as the program's MainWindow; its finalizer would
        ' save price.config wherever the current folder is by then.
        GC.SuppressFinalize(MainWindow)
        ' Puts MainWindow back to this test's Main, the window that is still alive and that the
        ' base class disposes.
        MainWindow = Main
    End Sub

    <Serializable>
    Public Class Foreign
        Public NeedCount As String = "1"
    End Class
End Class
