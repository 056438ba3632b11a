''' <summary>
''' Main is the main window of a materials calculator. It owns seven input windows and copies their
''' need, have and unit-price fields into shared arrays indexed 1 to 61. Calculate breaks each
''' wanted item down through a fixed recipe table. The first pass fills TreeView1 and ListBox1 with
''' everything needed; the second fills TreeView2 and ListBox2 with what is still needed after stock
''' is used. Prices, window visibility and window positions persist in price.config. Need and have
''' counts go to .mcl files, and results can be written out as a text report.
''' </summary>
Public Class Main

    ''' <summary>
    ''' The seven child windows are built before anything else touches them, because loadSetting
    ''' writes into their controls and sets their positions. It would fail if it ran against windows
    ''' that were still Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加してください

        MainWindow = Me

        ' Each window is kept in a shared field, so setInputValues, loadSetting, saveSetting and
        ' toggleTopMost reach it by that field and not through this form's controls.
        BaseMaterialWindow = New BaseMaterial()
        Lv1MaterialWindow = New Lv1Material()
        Lv2MaterialWindow = New Lv2Material()
        Lv4MaterialWindow = New Lv4Material()
        Lv6MaterialWindow = New Lv6Material()
        SmithMaterialWindow = New SmithMaterial()
        OtherMaterialWindow = New OtherMaterial()

        Dim i As Integer
        ' Every shared slot, index 0 included, starts at zero. This means a Calculate run before
        ' any input sees empty needs and produces no tree nodes.
        For i = 0 To ALLCOUNT
            lngNeedCount(i) = 0
            lngHaveCount(i) = 0
            lngUnitPrice(i) = 0
        Next
        lngNeedSumPrice = 0
        lngHaveSumPrice = 0

        ' Every window starts out recorded as hidden, so the first toggle for a window shows it.
        For i = 0 To 7
            openWindowFlag(i) = False
        Next

        initMaterialName()

        ' The relative path resolves against the current working directory, not the program
        ' folder. When the file is absent, prices, visibility and positions keep their designer
        ' defaults.
        If System.IO.File.Exists("./price.config") Then
            loadSetting()
        End If
    End Sub

    ''' <summary>
    ''' This is the path of the current .mcl document. An empty or Nothing value means the data has
    ''' no file yet, so saveFile asks for one.
    ''' </summary>
    Dim sFilename As String

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for its dialogs. Run keeps the message loop
    ''' going until this form closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Main())
    End Sub

    ''' <summary>
    ''' Buttons 7 to 13 map to window numbers 1 to 7, an offset of 6. toggleTargetWindowVisible uses
    ''' the same offset when it sets Pushed. Inserting or removing a button before index 7 would
    ''' break both mappings.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case ToolBar1.Buttons.IndexOf(e.Button)
            Case 0
                newFile()
            Case 1
                openFile()
            Case 2
                saveFile(False)
            Case 3
                outputResult()
            ' Indices 4 and 6 do nothing, so clicking those buttons has no effect.
            Case 4
            Case 5
                toggleTopMost()
            Case 6
            Case 7
                toggleTargetWindowVisible(1)
            Case 8
                toggleTargetWindowVisible(2)
            Case 9
                toggleTargetWindowVisible(3)
            Case 10
                toggleTargetWindowVisible(4)
            Case 11
                toggleTargetWindowVisible(5)
            Case 12
                toggleTargetWindowVisible(6)
            Case 13
                toggleTargetWindowVisible(7)
        End Select
    End Sub

#Region "ウィンドウ切り替え"
    ''' <summary>
    ''' Each menu item passes the same window number its toolbar button uses, so the menu check and
    ''' the button state stay matched.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        toggleTargetWindowVisible(1)
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        toggleTargetWindowVisible(2)
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        toggleTargetWindowVisible(3)
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        toggleTargetWindowVisible(4)
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        toggleTargetWindowVisible(5)
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        toggleTargetWindowVisible(6)
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        toggleTargetWindowVisible(7)
    End Sub

    ''' <summary>
    ''' Slots 1 to 7 hold the visibility of the windows in toggle order; slot 0 is not read anywhere
    ''' here. saveSetting and loadSetting store and restore these values directly.
    ''' </summary>
    Dim openWindowFlag(7) As Boolean
    ''' <summary>
    ''' The new state is the inverse of the stored flag. Flag, toolbar button, menu check and window
    ''' visibility are all set from that one value so they can't drift apart. A num outside 1 to 7
    ''' changes nothing but still refocuses this form.
    ''' </summary>
    Public Sub toggleTargetWindowVisible(ByVal num As Integer)
        Dim setting As Boolean = True
        If openWindowFlag(num) = True Then
            setting = False
        End If

        Select Case num
            Case 1
                openWindowFlag(1) = setting
                ToolBar1.Buttons(7).Pushed = setting
                MenuItem10.Checked = setting
                BaseMaterialWindow.Visible = setting
            Case 2
                openWindowFlag(2) = setting
                ToolBar1.Buttons(8).Pushed = setting
                MenuItem11.Checked = setting
                Lv1MaterialWindow.Visible = setting
            Case 3
                openWindowFlag(3) = setting
                ToolBar1.Buttons(9).Pushed = setting
                MenuItem12.Checked = setting
                Lv2MaterialWindow.Visible = setting
            Case 4
                openWindowFlag(4) = setting
                ToolBar1.Buttons(10).Pushed = setting
                MenuItem13.Checked = setting
                Lv4MaterialWindow.Visible = setting
            Case 5
                openWindowFlag(5) = setting
                ToolBar1.Buttons(11).Pushed = setting
                MenuItem14.Checked = setting
                Lv6MaterialWindow.Visible = setting
            Case 6
                openWindowFlag(6) = setting
                ToolBar1.Buttons(12).Pushed = setting
                MenuItem15.Checked = setting
                SmithMaterialWindow.Visible = setting
            Case 7
                openWindowFlag(7) = setting
                ToolBar1.Buttons(13).Pushed = setting
                MenuItem16.Checked = setting
                OtherMaterialWindow.Visible = setting
        End Select
        ' Focus goes back to the main window, so showing a material window does not leave it in
        ' front as the active form.
        Me.Focus()
    End Sub
#End Region

#Region "メイン計算処理"
    ''' <summary>
    ''' Copies every input window's need, have and unit-price fields into the shared arrays, and
    ''' Calculate reads only those arrays. Inputs typed since the last call are not seen until this
    ''' runs again. saveFile and saveSetting also save the arrays, not the controls. Layout: Base
    ''' 1-20, Lv1 21-25, Lv2 26-32, Lv4 33-41, Lv6 42-45, Smith 46-49, Other 50-61.
    ''' </summary>
    Public Sub setInputValues()
        Dim offset As Integer = 0
        If BaseMaterialWindow Is Nothing = False Then
            With BaseMaterialWindow
                For i As Integer = 1 To BASECOUNT
                    ' Here & binds more loosely than +, so the name is "NeedCount" & (i + offset).
                    ' With offset 0 this is just NeedCount1 to NeedCount20.
                    Dim ci1 As Control = FindControl(BaseMaterialWindow, "NeedCount" & i + offset)
                    ' A non-numeric field is reset to "0" on screen as well as in the array, so
                    ' the window shows the value that was actually used.
                    If IsNumeric(ci1.Text) = False Then
                        ci1.Text = "0"
                    End If
                    lngNeedCount(i) = ci1.Text

                    Dim ci2 As Control = FindControl(BaseMaterialWindow, "HaveCount" & i + offset)
                    If IsNumeric(ci2.Text) = False Then
                        ci2.Text = "0"
                    End If
                    lngHaveCount(i) = ci2.Text

                    ' The price text is stored through implicit conversion, without the numeric
                    ' check that the two counts get.
                    Dim ci3 As Control = FindControl(BaseMaterialWindow, "UnitPrice" & i + offset)
                    lngUnitPrice(i) = ci3.Text
                Next
            End With
        End If

        ' offset + i gives the shared index, so Lv1 entry 3 is index 23.
        offset = 20
        ' In every window after Base the control names restart at 1. Only the array index is
        ' shifted by offset.
        If Lv1MaterialWindow Is Nothing = False Then
            With Lv1MaterialWindow
                For i As Integer = 1 To LV1COUNT
                    Dim ci1 As Control = FindControl(Lv1MaterialWindow, "NeedCount" & i)
                    If IsNumeric(ci1.Text) = False Then
                        ci1.Text = "0"
                    End If
                    lngNeedCount(i + offset) = ci1.Text

                    Dim ci2 As Control = FindControl(Lv1MaterialWindow, "HaveCount" & i)
                    If IsNumeric(ci2.Text) = False Then
                        ci2.Text = "0"
                    End If
                    lngHaveCount(i + offset) = ci2.Text

                    Dim ci3 As Control = FindControl(Lv1MaterialWindow, "UnitPrice" & i)
                    lngUnitPrice(i + offset) = ci3.Text
                Next
            End With
        End If

        ' offset 25 places Lv2 entries 1 to 7 at indices 26 to 32, which matches loadSetting and
        ' openFile.
        offset = 25
        If Lv2MaterialWindow Is Nothing = False Then
            With Lv2MaterialWindow
                For i As Integer = 1 To LV2COUNT
                    Dim ci1 As Control = FindControl(Lv2MaterialWindow, "NeedCount" & i)
                    If IsNumeric(ci1.Text) = False Then
                        ci1.Text = "0"
                    End If
                    lngNeedCount(i + offset) = ci1.Text

                    Dim ci2 As Control = FindControl(Lv2MaterialWindow, "HaveCount" & i)
                    If IsNumeric(ci2.Text) = False Then
                        ci2.Text = "0"
                    End If
                    lngHaveCount(i + offset) = ci2.Text

                    Dim ci3 As Control = FindControl(Lv2MaterialWindow, "UnitPrice" & i)
                    lngUnitPrice(i + offset) = ci3.Text
                Next
            End With
        End If

        ' offset 32 places Lv4 entries 1 to 9 at indices 33 to 41.
        offset = 32
        If Lv4MaterialWindow Is Nothing = False Then
            With Lv4MaterialWindow
                For i As Integer = 1 To LV4COUNT
                    Dim ci1 As Control = FindControl(Lv4MaterialWindow, "NeedCount" & i)
                    If IsNumeric(ci1.Text) = False Then
                        ci1.Text = "0"
                    End If
                    lngNeedCount(i + offset) = ci1.Text

                    Dim ci2 As Control = FindControl(Lv4MaterialWindow, "HaveCount" & i)
                    If IsNumeric(ci2.Text) = False Then
                        ci2.Text = "0"
                    End If
                    lngHaveCount(i + offset) = ci2.Text

                    Dim ci3 As Control = FindControl(Lv4MaterialWindow, "UnitPrice" & i)
                    lngUnitPrice(i + offset) = ci3.Text
                Next
            End With
        End If

        ' offset 41 places Lv6 entries 1 to 4 at indices 42 to 45.
        offset = 41
        If Lv6MaterialWindow Is Nothing = False Then
            With Lv6MaterialWindow
                For i As Integer = 1 To LV6COUNT
                    Dim ci1 As Control = FindControl(Lv6MaterialWindow, "NeedCount" & i)
                    If IsNumeric(ci1.Text) = False Then
                        ci1.Text = "0"
                    End If
                    lngNeedCount(i + offset) = ci1.Text

                    Dim ci2 As Control = FindControl(Lv6MaterialWindow, "HaveCount" & i)
                    If IsNumeric(ci2.Text) = False Then
                        ci2.Text = "0"
                    End If
                    lngHaveCount(i + offset) = ci2.Text

                    Dim ci3 As Control = FindControl(Lv6MaterialWindow, "UnitPrice" & i)
                    lngUnitPrice(i + offset) = ci3.Text
                Next
            End With
        End If

        ' offset 45 places Smith entries 1 to 4 at indices 46 to 49. These are the highest indices
        ' that Disassemble breaks down.
        offset = 45
        If SmithMaterialWindow Is Nothing = False Then
            With SmithMaterialWindow
                For i As Integer = 1 To SMITHCOUNT
                    Dim ci1 As Control = FindControl(SmithMaterialWindow, "NeedCount" & i)
                    If IsNumeric(ci1.Text) = False Then
                        ci1.Text = "0"
                    End If
                    lngNeedCount(i + offset) = ci1.Text

                    Dim ci2 As Control = FindControl(SmithMaterialWindow, "HaveCount" & i)
                    If IsNumeric(ci2.Text) = False Then
                        ci2.Text = "0"
                    End If
                    lngHaveCount(i + offset) = ci2.Text

                    Dim ci3 As Control = FindControl(SmithMaterialWindow, "UnitPrice" & i)
                    lngUnitPrice(i + offset) = ci3.Text
                Next
            End With
        End If

        ' offset 49 places Other entries 1 to 12 at indices 50 to 61. Calculate lists these
        ' directly and never breaks them down.
        offset = 49
        If OtherMaterialWindow Is Nothing = False Then
            With OtherMaterialWindow
                For i As Integer = 1 To OTHERCOUNT
                    Dim ci1 As Control = FindControl(OtherMaterialWindow, "NeedCount" & i)
                    If IsNumeric(ci1.Text) = False Then
                        ci1.Text = "0"
                    End If
                    lngNeedCount(i + offset) = ci1.Text

                    Dim ci2 As Control = FindControl(OtherMaterialWindow, "HaveCount" & i)
                    If IsNumeric(ci2.Text) = False Then
                        ci2.Text = "0"
                    End If
                    lngHaveCount(i + offset) = ci2.Text

                    Dim ci3 As Control = FindControl(OtherMaterialWindow, "UnitPrice" & i)
                    lngUnitPrice(i + offset) = ci3.Text
                Next
            End With
        End If
    End Sub

    ''' <summary>
    ''' Runs two passes over the same recipe tree. The first ignores stock and gives the full
    ''' requirement in TreeView1, ListBox1 and TotalCost. The second subtracts stock as it goes and
    ''' gives the remainder in TreeView2, ListBox2 and TextBox2. Each pass resets its own tree,
    ''' list, price sum and base-material totals, so calling it repeatedly does not pile up results.
    ''' </summary>
    Public Sub Calculate()
        ' The trees and lists are filled only here. outputResult writes whatever the last call
        ' left in them.
        MainWindow.TreeView1.Nodes.Clear()
        MainWindow.ListBox1.Items.Clear()
        lngNeedSumPrice = 0

        Dim i As Integer
        ' lngNeedBaseMaterial collects leaf totals across every top-level item in the pass, so it
        ' has to start from zero.
        For i = 1 To BASECOUNT
            lngNeedBaseMaterial(i) = 0
        Next

        ' Indices 49 down to 0 are the items with recipes, and every recipe points only to lower
        ' indices. Going from high to low lets the larger items break down first. In the second
        ' pass that also means they take stock before the lower items that follow. Each call adds
        ' one root node to the tree.
        For i = 49 To 0 Step -1
            If lngNeedCount(i) > 0 Then
                lngNeedCopy(i) = lngNeedCount(i)
                Disassemble(i, 0, False, Nothing, False)
            End If
        Next

        ' Other-window items have no recipe. They show as their raw count, and each one's cost is
        ' count times unit price.
        For i = 50 To ALLCOUNT
            If lngNeedCount(i) > 0 Then
                ListBox1.Items.Add(strMaterialName(i) & " : " & lngNeedCount(i).ToString)
                lngNeedSumPrice += lngNeedCount(i) * lngUnitPrice(i)
            End If
        Next

        ' Base-material totals come from the Disassemble calls above. Example: a top-level need of
        ' 2 for index 24 adds 6 to base 8 and 6 to base 5, plus any direct needs for 8 and 5.
        For i = 1 To BASECOUNT
            If lngNeedBaseMaterial(i) > 0 Then
                ListBox1.Items.Add(strMaterialName(i) & " : " & lngNeedBaseMaterial(i).ToString)
            End If
        Next

        ' "N0" formats with group separators and no decimals, so 12345 shows as "12,345" under a
        ' culture that uses commas.
        MainWindow.TotalCost.Text = lngNeedSumPrice.ToString("N0") & "a"

        ' The second pass starts with the same reset so that none of the first pass's totals carry
        ' over.
        MainWindow.TreeView2.Nodes.Clear()
        MainWindow.ListBox2.Items.Clear()
        lngNeedSumPrice = 0

        For i = 1 To BASECOUNT
            lngNeedBaseMaterial(i) = 0
        Next

        ' The working stock copy is reloaded for each run. Disassemble uses it up across all
        ' top-level items in this pass, so stock spent in one branch can't cover another.
        For i = 1 To ALLCOUNT
            lngHaveCopy(i) = lngHaveCount(i)
        Next

        ' lngNeedCopy(i) is assigned, not added to, so a top-level item starts from its own
        ' entered count. Any amount a parent pushed into it earlier was already zeroed when that
        ' recursion returned.
        For i = 49 To 0 Step -1
            If lngNeedCount(i) > 0 Then
                lngNeedCopy(i) = lngNeedCount(i)
                Disassemble(i, 0, False, Nothing, True)
            End If
        Next

        ' For Other items the remainder is need minus have, listed only when positive. A surplus
        ' of stock is ignored and never lowers the total.
        For i = 50 To ALLCOUNT
            If lngNeedCount(i) - lngHaveCount(i) > 0 Then
                ListBox2.Items.Add(strMaterialName(i) & " : " & (lngNeedCount(i) - lngHaveCount(i)).ToString)
                lngNeedSumPrice += (lngNeedCount(i) - lngHaveCount(i)) * lngUnitPrice(i)
            End If
        Next

        For i = 1 To BASECOUNT
            If lngNeedBaseMaterial(i) > 0 Then
                ListBox2.Items.Add(strMaterialName(i) & " : " & lngNeedBaseMaterial(i).ToString)
            End If
        Next

        ' The remaining cost uses the same format as TotalCost, so the two figures can be compared
        ' side by side.
        MainWindow.TextBox2.Text = lngNeedSumPrice.ToString("N0") & "a"
    End Sub

    ''' <summary>
    ''' Breaks down the lngNeedCopy(id) units of item id. It adds a node under node (or a root node
    ''' when node is Nothing), accumulates leaf counts and price, and recurses into each component
    ''' with a quantity from the recipe table. addedFlag carries down whether an ancestor was
    ''' already priced. diffFlag picks the stock-aware pass and its tree. num is not read. Every
    ''' path that starts with a non-zero need leaves lngNeedCopy(id) at 0, so parents can add into
    ''' it with +=.
    ''' </summary>
    Function Disassemble(ByVal id As Integer, ByVal num As Integer, ByVal addedFlag As Boolean, ByVal node As TreeNode, ByVal diffFlag As Boolean) As Long
        Dim noneedFlag As Boolean
        Dim ret As Long = 0

        noneedFlag = False
        Dim tree As TreeView = MainWindow.TreeView1

        ' Stock is taken before the node is built, so the node and every child quantity show only
        ' the part not covered. Example: need 5 and have 3 leaves a need of 2 and stock 0. Need 3
        ' and have 5 leaves stock 2 and marks the need as -1.
        If diffFlag Then
            tree = MainWindow.TreeView2

            If lngNeedCopy(id) > lngHaveCopy(id) Then
                lngNeedCopy(id) -= lngHaveCopy(id)
                lngHaveCopy(id) = 0
            ElseIf lngNeedCopy(id) <= lngHaveCopy(id) Then
                lngHaveCopy(id) -= lngNeedCopy(id)
                lngNeedCopy(id) = -1
            End If
        End If

        ' A priced item is treated as bought. Its cost goes into lngNeedSumPrice, and noneedFlag
        ' is passed down as addedFlag, so nothing below it adds a price again. An unpriced item
        ' passes False, which lets the next priced level in that branch count instead.
        ' A need marked -1 (covered by stock) adds nothing.
        If addedFlag = True Then
            noneedFlag = True
        ElseIf lngUnitPrice(id) > 0 Then
            lngNeedSumPrice += lngUnitPrice(id) * Math.Max(lngNeedCopy(id), 0)
            noneedFlag = True
        End If

        ' In the first pass a zero need returns at once, so items with no demand never appear. In
        ' the stock pass a zero need becomes -1 above, which still produces a node.
        If lngNeedCopy(id) <> 0 Then
            Dim childNode As TreeNode
            ' A need of -1 shows as a node with count 0 and is then set to 0. The recipe below
            ' then pushes 0 units into each component, so a fully stocked item still shows its
            ' components as zero-count nodes in TreeView2.
            If lngNeedCopy(id) = -1 Then
                childNode = New TreeNode(strMaterialName(id) & " : " & "0")
                lngNeedCopy(id) = 0
            Else
                childNode = New TreeNode(strMaterialName(id) & " : " & lngNeedCopy(id))
            End If

            ' This always holds once the -1 case has been reset, so every entry that reaches this
            ' point adds its node and runs its recipe.
            If lngNeedCopy(id) >= 0 Then
                If node Is Nothing = False Then
                    node.Nodes.Add(childNode)
                Else
                    tree.Nodes.Add(childNode)
                End If

                ' Indices 1 to 20 are leaves whose counts go into lngNeedBaseMaterial. Indices 21
                ' to 49 are recipes: each multiplies this item's remaining need by a fixed
                ' quantity per unit, adds it to the component, and recurses at once. Each
                ' component index is lower than its parent's, so lngNeedCopy(id) stays unchanged
                ' through all the recipe's calls and the recursion always ends at the leaves.
                Select Case id
                    ' Each leaf adds its own remaining need. Because the loop in Calculate also
                    ' reaches indices 1 to 20 directly, needs entered for base items land in the
                    ' same totals as needs from recipes.
                    Case 1
                        lngNeedBaseMaterial(1) += lngNeedCopy(1)
                    Case 2
                        lngNeedBaseMaterial(2) += lngNeedCopy(2)
                    Case 3
                        lngNeedBaseMaterial(3) += lngNeedCopy(3)
                    Case 4
                        lngNeedBaseMaterial(4) += lngNeedCopy(4)
                    Case 5
                        lngNeedBaseMaterial(5) += lngNeedCopy(5)
                    Case 6
                        lngNeedBaseMaterial(6) += lngNeedCopy(6)
                    Case 7
                        lngNeedBaseMaterial(7) += lngNeedCopy(7)
                    Case 8
                        lngNeedBaseMaterial(8) += lngNeedCopy(8)
                    Case 9
                        lngNeedBaseMaterial(9) += lngNeedCopy(9)
                    Case 10
                        lngNeedBaseMaterial(10) += lngNeedCopy(10)
                    Case 11
                        lngNeedBaseMaterial(11) += lngNeedCopy(11)
                    Case 12
                        lngNeedBaseMaterial(12) += lngNeedCopy(12)
                    Case 13
                        lngNeedBaseMaterial(13) += lngNeedCopy(13)
                    Case 14
                        lngNeedBaseMaterial(14) += lngNeedCopy(14)
                    Case 15
                        lngNeedBaseMaterial(15) += lngNeedCopy(15)
                    Case 16
                        lngNeedBaseMaterial(16) += lngNeedCopy(16)
                    Case 17
                        lngNeedBaseMaterial(17) += lngNeedCopy(17)
                    Case 18
                        lngNeedBaseMaterial(18) += lngNeedCopy(18)
                    Case 19
                        lngNeedBaseMaterial(19) += lngNeedCopy(19)
                    Case 20
                        lngNeedBaseMaterial(20) += lngNeedCopy(20)

                    ' Example for the simplest recipe: a need of 3 for index 21 pushes 18 units
                    ' into index 10, and that call records them as base-material need.
                    Case 21
                        lngNeedCopy(10) += lngNeedCopy(id) * 6
                        ret = Disassemble(10, 0, noneedFlag, childNode, diffFlag)
                    Case 22
                        lngNeedCopy(13) += lngNeedCopy(id) * 5
                        ret = Disassemble(13, 0, noneedFlag, childNode, diffFlag)
                    Case 23
                        lngNeedCopy(11) += lngNeedCopy(id) * 10
                        ret = Disassemble(11, 0, noneedFlag, childNode, diffFlag)
                    Case 24
                        lngNeedCopy(8) += lngNeedCopy(id) * 3
                        ret = Disassemble(8, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(5) += lngNeedCopy(id) * 3
                        ret = Disassemble(5, 0, noneedFlag, childNode, diffFlag)
                    ' A recipe with two components runs them in the order listed. In the stock
                    ' pass the first component's subtree takes stock before the second's is
                    ' processed.
                    Case 25
                        lngNeedCopy(4) += lngNeedCopy(id) * 5
                        ret = Disassemble(4, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(9) += lngNeedCopy(id) * 5
                        ret = Disassemble(9, 0, noneedFlag, childNode, diffFlag)
                    ' This recipe works in batches of 20. t is the ceiling of need / 20: a need of
                    ' 25 gives Int(44 / 20) = 2, so it asks for 4 of index 25 and 50 of index 2. A
                    ' need of 20 gives exactly one batch.
                    Case 26
                        Dim t As Long
                        t = Int((lngNeedCopy(id) + 19) / 20)
                        lngNeedCopy(25) += t * 2
                        ret = Disassemble(25, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(2) += t * 25
                        ret = Disassemble(2, 0, noneedFlag, childNode, diffFlag)
                    ' Intermediate items nest. A need of 2 for index 27 pushes 2 into index 23,
                    ' which expands to 20 of index 11, and also 6 into index 7, all under this
                    ' node.
                    Case 27
                        lngNeedCopy(23) += lngNeedCopy(id)
                        ret = Disassemble(23, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(7) += lngNeedCopy(id) * 3
                        ret = Disassemble(7, 0, noneedFlag, childNode, diffFlag)
                    Case 28
                        lngNeedCopy(24) += lngNeedCopy(id) * 3
                        ret = Disassemble(24, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(3) += lngNeedCopy(id)
                        ret = Disassemble(3, 0, noneedFlag, childNode, diffFlag)
                    Case 29
                        lngNeedCopy(22) += lngNeedCopy(id) * 5
                        ret = Disassemble(22, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(2) += lngNeedCopy(id) * 5
                        ret = Disassemble(2, 0, noneedFlag, childNode, diffFlag)
                    Case 30
                        lngNeedCopy(22) += lngNeedCopy(id) * 5
                        ret = Disassemble(22, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(24) += lngNeedCopy(id) * 5
                        ret = Disassemble(24, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(6) += lngNeedCopy(id) * 10
                        ret = Disassemble(6, 0, noneedFlag, childNode, diffFlag)
                    Case 31
                        lngNeedCopy(22) += lngNeedCopy(id) * 5
                        ret = Disassemble(22, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(9) += lngNeedCopy(id) * 5
                        ret = Disassemble(9, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(5) += lngNeedCopy(id) * 5
                        ret = Disassemble(5, 0, noneedFlag, childNode, diffFlag)
                    Case 32
                        lngNeedCopy(23) += lngNeedCopy(id) * 3
                        ret = Disassemble(23, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(4) += lngNeedCopy(id) * 3
                        ret = Disassemble(4, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(12) += lngNeedCopy(id)
                        ret = Disassemble(12, 0, noneedFlag, childNode, diffFlag)
                    Case 33
                        ' Same batch rounding as index 26, and it feeds index 26 a multiple of 20.
                        ' Example: a need of 1 gives t = 1, so 20 of index 26 (itself one batch
                        ' there, giving 2 of index 25 and 25 of index 2) and 15 of index 6.
                        Dim t As Long
                        t = Int((lngNeedCopy(id) + 19) / 20)
                        lngNeedCopy(26) += t * 20
                        ret = Disassemble(26, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(6) += t * 15
                        ret = Disassemble(6, 0, noneedFlag, childNode, diffFlag)
                    Case 34
                        lngNeedCopy(26) += lngNeedCopy(id) * 4
                        ret = Disassemble(26, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(21) += lngNeedCopy(id) * 4
                        ret = Disassemble(21, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(5) += lngNeedCopy(id) * 4
                        ret = Disassemble(5, 0, noneedFlag, childNode, diffFlag)
                    Case 35
                        lngNeedCopy(32) += lngNeedCopy(id)
                        ret = Disassemble(32, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(25) += lngNeedCopy(id) * 2
                        ret = Disassemble(25, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(14) += lngNeedCopy(id)
                        ret = Disassemble(14, 0, noneedFlag, childNode, diffFlag)
                    Case 36
                        lngNeedCopy(28) += lngNeedCopy(id)
                        ret = Disassemble(28, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(6) += lngNeedCopy(id) * 12
                        ret = Disassemble(6, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(3) += lngNeedCopy(id) * 4
                        ret = Disassemble(3, 0, noneedFlag, childNode, diffFlag)
                    Case 37
                        lngNeedCopy(30) += lngNeedCopy(id)
                        ret = Disassemble(30, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(32) += lngNeedCopy(id) * 5
                        ret = Disassemble(32, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(14) += lngNeedCopy(id) * 10
                        ret = Disassemble(14, 0, noneedFlag, childNode, diffFlag)
                    Case 38
                        lngNeedCopy(31) += lngNeedCopy(id)
                        ret = Disassemble(31, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(32) += lngNeedCopy(id) * 5
                        ret = Disassemble(32, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(1) += lngNeedCopy(id) * 10
                        ret = Disassemble(1, 0, noneedFlag, childNode, diffFlag)
                    Case 39
                        lngNeedCopy(13) += lngNeedCopy(id) * 10
                        ret = Disassemble(13, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(4) += lngNeedCopy(id) * 10
                        ret = Disassemble(4, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(9) += lngNeedCopy(id) * 10
                        ret = Disassemble(9, 0, noneedFlag, childNode, diffFlag)
                    Case 40
                        lngNeedCopy(2) += lngNeedCopy(id) * 10
                        ret = Disassemble(2, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(9) += lngNeedCopy(id) * 5
                        ret = Disassemble(9, 0, noneedFlag, childNode, diffFlag)
                    Case 41
                        lngNeedCopy(40) += lngNeedCopy(id) * 5
                        ret = Disassemble(40, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(14) += lngNeedCopy(id) * 5
                        ret = Disassemble(14, 0, noneedFlag, childNode, diffFlag)
                    Case 42
                        lngNeedCopy(28) += lngNeedCopy(id) * 4
                        ret = Disassemble(28, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(19) += lngNeedCopy(id) * 4
                        ret = Disassemble(19, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(20) += lngNeedCopy(id) * 4
                        ret = Disassemble(20, 0, noneedFlag, childNode, diffFlag)
                    Case 43
                        lngNeedCopy(32) += lngNeedCopy(id) * 10
                        ret = Disassemble(32, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(18) += lngNeedCopy(id) * 10
                        ret = Disassemble(18, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(19) += lngNeedCopy(id) * 10
                        ret = Disassemble(19, 0, noneedFlag, childNode, diffFlag)
                    Case 44
                        lngNeedCopy(37) += lngNeedCopy(id)
                        ret = Disassemble(37, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(20) += lngNeedCopy(id) * 10
                        ret = Disassemble(20, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(16) += lngNeedCopy(id) * 5
                        ret = Disassemble(16, 0, noneedFlag, childNode, diffFlag)
                    Case 45
                        lngNeedCopy(38) += lngNeedCopy(id) * 2
                        ret = Disassemble(38, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(18) += lngNeedCopy(id) * 20
                        ret = Disassemble(18, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(15) += lngNeedCopy(id) * 5
                        ret = Disassemble(15, 0, noneedFlag, childNode, diffFlag)
                    Case 46
                        lngNeedCopy(41) += lngNeedCopy(id) * 10
                        ret = Disassemble(41, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(26) += lngNeedCopy(id) * 40
                        ret = Disassemble(26, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(1) += lngNeedCopy(id) * 15
                        ret = Disassemble(1, 0, noneedFlag, childNode, diffFlag)
                    Case 47
                        lngNeedCopy(42) += lngNeedCopy(id) * 3
                        ret = Disassemble(42, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(17) += lngNeedCopy(id) * 10
                        ret = Disassemble(17, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(19) += lngNeedCopy(id) * 20
                        ret = Disassemble(19, 0, noneedFlag, childNode, diffFlag)
                    Case 48
                        lngNeedCopy(43) += lngNeedCopy(id) * 2
                        ret = Disassemble(43, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(2) += lngNeedCopy(id) * 20
                        ret = Disassemble(2, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(20) += lngNeedCopy(id) * 10
                        ret = Disassemble(20, 0, noneedFlag, childNode, diffFlag)
                    Case 49
                        lngNeedCopy(38) += lngNeedCopy(id)
                        ret = Disassemble(38, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(18) += lngNeedCopy(id) * 10
                        ret = Disassemble(18, 0, noneedFlag, childNode, diffFlag)
                        lngNeedCopy(15) += lngNeedCopy(id) * 5
                        ret = Disassemble(15, 0, noneedFlag, childNode, diffFlag)
                End Select

                ' Zeroing the need here stops a later top-level call or a sibling recipe from
                ' counting these units again. It also restores the invariant that lngNeedCopy is
                ' zero between calls.
                lngNeedCopy(id) = 0
            End If
        End If
    End Function
#End Region

#Region "設定のセーブロード処理"
    ''' <summary>
    ''' This holds the last loaded or saved settings object. saveSetting overwrites its fields
    ''' before serialising it.
    ''' </summary>
    Dim config As New Settings
    ''' <summary>
    ''' posX and posY record the main window's loaded position. Nothing shown here reads them.
    ''' </summary>
    Dim posX As Integer = 0
    Dim posY As Integer = 0

    ''' <summary>
    ''' Restores unit prices, window visibility and positions from price.config, in that order. The
    ''' child windows must already exist, so it runs only after the constructor has created them.
    ''' Prices go only into the controls; the arrays pick them up at the next setInputValues.
    ''' </summary>
    Public Sub loadSetting()
        Dim filename As String = "price.config"
        Dim sf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' With this binder, deserialisation can resolve only types from this program's own
        ' assembly.
        sf.Binder = New LocalTypeBinder()
        ' FileMode.Open throws if the file has gone missing since the Exists check. The Finally
        ' below closes the stream even when Deserialize throws.
        Dim st As New System.IO.FileStream(filename, System.IO.FileMode.Open)
        Try
            config = CType(sf.Deserialize(st), Settings)
        Finally
            st.Close()
        End Try

        Dim up As String
        up = config.UnitPrice

        ' A string with fewer than 62 fields makes the reads below throw IndexOutOfRangeException.
        Dim tmp() As String = up.Split(",")
        ' Field 0 is skipped because saveSetting never fills up(0), so String.Join writes an empty
        ' first field. Real prices start at field 1, matching the array indices.
        With BaseMaterialWindow
            .UnitPrice1.Text = tmp(1)
            .UnitPrice2.Text = tmp(2)
            .UnitPrice3.Text = tmp(3)
            .UnitPrice4.Text = tmp(4)
            .UnitPrice5.Text = tmp(5)
            .UnitPrice6.Text = tmp(6)
            .UnitPrice7.Text = tmp(7)
            .UnitPrice8.Text = tmp(8)
            .UnitPrice9.Text = tmp(9)
            .UnitPrice10.Text = tmp(10)
            .UnitPrice11.Text = tmp(11)
            .UnitPrice12.Text = tmp(12)
            .UnitPrice13.Text = tmp(13)
            .UnitPrice14.Text = tmp(14)
            .UnitPrice15.Text = tmp(15)
            .UnitPrice16.Text = tmp(16)
            .UnitPrice17.Text = tmp(17)
            .UnitPrice18.Text = tmp(18)
            .UnitPrice19.Text = tmp(19)
            .UnitPrice20.Text = tmp(20)
        End With
        With Lv1MaterialWindow
            .UnitPrice1.Text = tmp(21)
            .UnitPrice2.Text = tmp(22)
            .UnitPrice3.Text = tmp(23)
            .UnitPrice4.Text = tmp(24)
            .UnitPrice5.Text = tmp(25)
        End With
        With Lv2MaterialWindow
            .UnitPrice1.Text = tmp(26)
            .UnitPrice2.Text = tmp(27)
            .UnitPrice3.Text = tmp(28)
            .UnitPrice4.Text = tmp(29)
            .UnitPrice5.Text = tmp(30)
            .UnitPrice6.Text = tmp(31)
            .UnitPrice7.Text = tmp(32)
        End With
        With Lv4MaterialWindow
            .UnitPrice1.Text = tmp(33)
            .UnitPrice2.Text = tmp(34)
            .UnitPrice3.Text = tmp(35)
            .UnitPrice4.Text = tmp(36)
            .UnitPrice5.Text = tmp(37)
            .UnitPrice6.Text = tmp(38)
            .UnitPrice7.Text = tmp(39)
            .UnitPrice8.Text = tmp(40)
            .UnitPrice9.Text = tmp(41)
        End With
        With Lv6MaterialWindow
            .UnitPrice1.Text = tmp(42)
            .UnitPrice2.Text = tmp(43)
            .UnitPrice3.Text = tmp(44)
            .UnitPrice4.Text = tmp(45)
        End With
        With SmithMaterialWindow
            .UnitPrice1.Text = tmp(46)
            .UnitPrice2.Text = tmp(47)
            .UnitPrice3.Text = tmp(48)
            .UnitPrice4.Text = tmp(49)
        End With
        With OtherMaterialWindow
            .UnitPrice1.Text = tmp(50)
            .UnitPrice2.Text = tmp(51)
            .UnitPrice3.Text = tmp(52)
            .UnitPrice4.Text = tmp(53)
            .UnitPrice5.Text = tmp(54)
            .UnitPrice6.Text = tmp(55)
            .UnitPrice7.Text = tmp(56)
            .UnitPrice8.Text = tmp(57)
            .UnitPrice9.Text = tmp(58)
            .UnitPrice10.Text = tmp(59)
            .UnitPrice11.Text = tmp(60)
            .UnitPrice12.Text = tmp(61)
        End With

        ' Storing the inverse of the saved state and then toggling flips it back. Flag, toolbar
        ' button, menu check and visibility therefore all come out equal to the saved value
        ' through one code path.
        openWindowFlag(1) = Not config.BaseVisible
        toggleTargetWindowVisible(1)
        openWindowFlag(2) = Not config.Lv1Visible
        toggleTargetWindowVisible(2)
        openWindowFlag(3) = Not config.Lv2Visible
        toggleTargetWindowVisible(3)
        openWindowFlag(4) = Not config.Lv4Visible
        toggleTargetWindowVisible(4)
        openWindowFlag(5) = Not config.Lv6Visible
        toggleTargetWindowVisible(5)
        openWindowFlag(6) = Not config.SmithVisible
        toggleTargetWindowVisible(6)
        openWindowFlag(7) = Not config.OtherVisible
        toggleTargetWindowVisible(7)

        ' Field 0 is the main window. Fields 1 to 7 follow the same window order as
        ' openWindowFlag. Each one is truncated with Int, so "120" becomes 120.
        Dim px() As String = config.PosX.Split(",")

        Dim py() As String = config.PosY.Split(",")

        posX = Int(px(0))
        posY = Int(py(0))

        ' The main window is placed at field 0 of each list. Each child window is then placed at
        ' its own field.
        Me.Location = New System.Drawing.Point(Int(px(0)), Int(py(0)))

        BaseMaterialWindow.Left = Int(px(1))
        BaseMaterialWindow.Top = Int(py(1))

        Lv1MaterialWindow.Left = Int(px(2))
        Lv1MaterialWindow.Top = Int(py(2))

        Lv2MaterialWindow.Left = Int(px(3))
        Lv2MaterialWindow.Top = Int(py(3))

        Lv4MaterialWindow.Left = Int(px(4))
        Lv4MaterialWindow.Top = Int(py(4))

        Lv6MaterialWindow.Left = Int(px(5))
        Lv6MaterialWindow.Top = Int(py(5))

        SmithMaterialWindow.Left = Int(px(6))
        SmithMaterialWindow.Top = Int(py(6))

        OtherMaterialWindow.Left = Int(px(7))
        OtherMaterialWindow.Top = Int(py(7))
    End Sub

    ''' <summary>
    ''' Writes the prices from lngUnitPrice, the flags from openWindowFlag and the current positions
    ''' of all eight windows to price.config. Prices are taken from the arrays, so edits made since
    ''' the last setInputValues are not saved.
    ''' </summary>
    Public Sub saveSetting()
        Dim filename As String = "price.config"

        ' up(0) stays Nothing and joins as an empty field. This keeps index i of the joined string
        ' equal to material index i for loadSetting.
        Dim up(ALLCOUNT) As String

        For i As Integer = 1 To ALLCOUNT
            up(i) = lngUnitPrice(i).ToString
        Next
        config.UnitPrice = String.Join(",", up)

        config.BaseVisible = openWindowFlag(1)
        config.Lv1Visible = openWindowFlag(2)
        config.Lv2Visible = openWindowFlag(3)
        config.Lv4Visible = openWindowFlag(4)
        config.Lv6Visible = openWindowFlag(5)
        config.SmithVisible = openWindowFlag(6)
        config.OtherVisible = openWindowFlag(7)

        ' The Integer coordinates are converted to strings implicitly. Index 0 is the main window
        ' and 1 to 7 are the child windows in toggle order.
        Dim px(7) As String
        px(0) = MainWindow.Location.X
        px(1) = BaseMaterialWindow.Left
        px(2) = Lv1MaterialWindow.Left
        px(3) = Lv2MaterialWindow.Left
        px(4) = Lv4MaterialWindow.Left
        px(5) = Lv6MaterialWindow.Left
        px(6) = SmithMaterialWindow.Left
        px(7) = OtherMaterialWindow.Left

        config.PosX = String.Join(",", px)

        Dim py(7) As String
        py(0) = MainWindow.Location.Y
        py(1) = BaseMaterialWindow.Top
        py(2) = Lv1MaterialWindow.Top
        py(3) = Lv2MaterialWindow.Top
        py(4) = Lv4MaterialWindow.Top
        py(5) = Lv6MaterialWindow.Top
        py(6) = SmithMaterialWindow.Top
        py(7) = OtherMaterialWindow.Top

        config.PosY = String.Join(",", py)

        Dim sf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' FileMode.Create truncates any existing price.config, so each save replaces the previous
        ' settings entirely.
        Dim st As New System.IO.FileStream(filename, System.IO.FileMode.Create)

        'シリアル化して書き込む
        sf.Serialize(st, config)
        st.Close()
    End Sub

    'このアプリケーションの型だけを復元する
    Private Class LocalTypeBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' Only the simple name of the requested assembly is compared, so its version and culture
        ''' make no difference. Any type from another assembly, or a name this assembly doesn't
        ''' define, throws a SerializationException instead of binding.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            Dim own As System.Reflection.Assembly = GetType(Main).Assembly
            If New System.Reflection.AssemblyName(assemblyName).Name = own.GetName().Name Then
                Dim t As Type = own.GetType(typeName)
                If Not t Is Nothing Then
                    Return t
                End If
            End If
            Throw New System.Runtime.Serialization.SerializationException("許可されていない型です: " & typeName)
        End Function
    End Class
#End Region

#Region "セーブロード処理"
    ''' <summary>
    ''' Asks for an .mcl file, deserialises it through the same binder, and writes its need and have
    ''' counts into the window controls. Counts reach the arrays only at the next setInputValues.
    ''' Unit prices are not part of the file and stay as they are.
    ''' </summary>
    Private Sub openFile()
        Dim od As New OpenFileDialog()

        od.FileName = ""
        od.InitialDirectory = ""

        od.Filter = "専用ファイル|*.mcl"

        od.FilterIndex = 1
        od.Title = "開くファイルを選択してください"

        od.RestoreDirectory = True

        od.CheckFileExists = True
        od.CheckPathExists = True

        ' Cancel, or OK with no name, leaves the current document and sFilename untouched.
        If od.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If od.FileName = "" Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If

        Dim userdata As New UserData
        Dim sf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        sf.Binder = New LocalTypeBinder()
        Dim st As New System.IO.FileStream(od.FileName, System.IO.FileMode.Open)

        Try
            userdata = CType(sf.Deserialize(st), UserData)
        Finally
            st.Close()
        End Try
        ' The name is remembered only after Deserialize succeeds. A file that fails to load throws
        ' before this point and does not become the save target.
        sFilename = od.FileName

        Dim need As String
        need = userdata.NeedCount

        Dim have As String
        have = userdata.HaveCount

        ' A file with fewer than 62 fields makes the reads below throw IndexOutOfRangeException.
        Dim tmpNeed() As String = need.Split(",")
        Dim tmpHave() As String = have.Split(",")

        ' Each string field is converted implicitly to the control's Value. The fields follow the
        ' layout saveFile writes: index 0 empty, then indices 1 to 61 in window order.
        With BaseMaterialWindow
            .HaveCount1.Value = tmpHave(1)
            .HaveCount2.Value = tmpHave(2)
            .HaveCount3.Value = tmpHave(3)
            .HaveCount4.Value = tmpHave(4)
            .HaveCount5.Value = tmpHave(5)
            .HaveCount6.Value = tmpHave(6)
            .HaveCount7.Value = tmpHave(7)
            .HaveCount8.Value = tmpHave(8)
            .HaveCount9.Value = tmpHave(9)
            .HaveCount10.Value = tmpHave(10)
            .HaveCount11.Value = tmpHave(11)
            .HaveCount12.Value = tmpHave(12)
            .HaveCount13.Value = tmpHave(13)
            .HaveCount14.Value = tmpHave(14)
            .HaveCount15.Value = tmpHave(15)
            .HaveCount16.Value = tmpHave(16)
            .HaveCount17.Value = tmpHave(17)
            .HaveCount18.Value = tmpHave(18)
            .HaveCount19.Value = tmpHave(19)
            .HaveCount20.Value = tmpHave(20)

            .NeedCount1.Value = tmpNeed(1)
            .NeedCount2.Value = tmpNeed(2)
            .NeedCount3.Value = tmpNeed(3)
            .NeedCount4.Value = tmpNeed(4)
            .NeedCount5.Value = tmpNeed(5)
            .NeedCount6.Value = tmpNeed(6)
            .NeedCount7.Value = tmpNeed(7)
            .NeedCount8.Value = tmpNeed(8)
            .NeedCount9.Value = tmpNeed(9)
            .NeedCount10.Value = tmpNeed(10)
            .NeedCount11.Value = tmpNeed(11)
            .NeedCount12.Value = tmpNeed(12)
            .NeedCount13.Value = tmpNeed(13)
            .NeedCount14.Value = tmpNeed(14)
            .NeedCount15.Value = tmpNeed(15)
            .NeedCount16.Value = tmpNeed(16)
            .NeedCount17.Value = tmpNeed(17)
            .NeedCount18.Value = tmpNeed(18)
            .NeedCount19.Value = tmpNeed(19)
            .NeedCount20.Value = tmpNeed(20)
        End With

        With Lv1MaterialWindow
            .HaveCount1.Value = tmpHave(21)
            .HaveCount2.Value = tmpHave(22)
            .HaveCount3.Value = tmpHave(23)
            .HaveCount4.Value = tmpHave(24)
            .HaveCount5.Value = tmpHave(25)

            .NeedCount1.Value = tmpNeed(21)
            .NeedCount2.Value = tmpNeed(22)
            .NeedCount3.Value = tmpNeed(23)
            .NeedCount4.Value = tmpNeed(24)
            .NeedCount5.Value = tmpNeed(25)
        End With

        With Lv2MaterialWindow
            .HaveCount1.Value = tmpHave(26)
            .HaveCount2.Value = tmpHave(27)
            .HaveCount3.Value = tmpHave(28)
            .HaveCount4.Value = tmpHave(29)
            .HaveCount5.Value = tmpHave(30)
            .HaveCount6.Value = tmpHave(31)
            .HaveCount7.Value = tmpHave(32)

            .NeedCount1.Value = tmpNeed(26)
            .NeedCount2.Value = tmpNeed(27)
            .NeedCount3.Value = tmpNeed(28)
            .NeedCount4.Value = tmpNeed(29)
            .NeedCount5.Value = tmpNeed(30)
            .NeedCount6.Value = tmpNeed(31)
            .NeedCount7.Value = tmpNeed(32)
        End With

        With Lv4MaterialWindow
            .HaveCount1.Value = tmpHave(33)
            .HaveCount2.Value = tmpHave(34)
            .HaveCount3.Value = tmpHave(35)
            .HaveCount4.Value = tmpHave(36)
            .HaveCount5.Value = tmpHave(37)
            .HaveCount6.Value = tmpHave(38)
            .HaveCount7.Value = tmpHave(39)
            .HaveCount8.Value = tmpHave(40)
            .HaveCount9.Value = tmpHave(41)

            .NeedCount1.Value = tmpNeed(33)
            .NeedCount2.Value = tmpNeed(34)
            .NeedCount3.Value = tmpNeed(35)
            .NeedCount4.Value = tmpNeed(36)
            .NeedCount5.Value = tmpNeed(37)
            .NeedCount6.Value = tmpNeed(38)
            .NeedCount7.Value = tmpNeed(39)
            .NeedCount8.Value = tmpNeed(40)
            .NeedCount9.Value = tmpNeed(41)
        End With

        With Lv6MaterialWindow
            .HaveCount1.Value = tmpHave(42)
            .HaveCount2.Value = tmpHave(43)
            .HaveCount3.Value = tmpHave(44)
            .HaveCount4.Value = tmpHave(45)

            .NeedCount1.Value = tmpNeed(42)
            .NeedCount2.Value = tmpNeed(43)
            .NeedCount3.Value = tmpNeed(44)
            .NeedCount4.Value = tmpNeed(45)
        End With

        With SmithMaterialWindow
            .HaveCount1.Value = tmpHave(46)
            .HaveCount2.Value = tmpHave(47)
            .HaveCount3.Value = tmpHave(48)
            .HaveCount4.Value = tmpHave(49)

            .NeedCount1.Value = tmpNeed(46)
            .NeedCount2.Value = tmpNeed(47)
            .NeedCount3.Value = tmpNeed(48)
            .NeedCount4.Value = tmpNeed(49)
        End With

        With OtherMaterialWindow
            .HaveCount1.Value = tmpHave(50)
            .HaveCount2.Value = tmpHave(51)
            .HaveCount3.Value = tmpHave(52)
            .HaveCount4.Value = tmpHave(53)
            .HaveCount5.Value = tmpHave(54)
            .HaveCount6.Value = tmpHave(55)
            .HaveCount7.Value = tmpHave(56)
            .HaveCount8.Value = tmpHave(57)
            .HaveCount9.Value = tmpHave(58)
            .HaveCount10.Value = tmpHave(59)
            .HaveCount11.Value = tmpHave(60)
            .HaveCount12.Value = tmpHave(61)

            .NeedCount1.Value = tmpNeed(50)
            .NeedCount2.Value = tmpNeed(51)
            .NeedCount3.Value = tmpNeed(52)
            .NeedCount4.Value = tmpNeed(53)
            .NeedCount5.Value = tmpNeed(54)
            .NeedCount6.Value = tmpNeed(55)
            .NeedCount7.Value = tmpNeed(56)
            .NeedCount8.Value = tmpNeed(57)
            .NeedCount9.Value = tmpNeed(58)
            .NeedCount10.Value = tmpNeed(59)
            .NeedCount11.Value = tmpNeed(60)
            .NeedCount12.Value = tmpNeed(61)
        End With
    End Sub

    ''' <summary>
    ''' With openDialog False this acts as Save: it asks for a name only when none is known. True
    ''' forces the dialog, as in Save As. The data written comes from lngNeedCount and lngHaveCount,
    ''' so it reflects the controls as of the last setInputValues.
    ''' </summary>
    Private Sub saveFile(ByVal openDialog As Boolean)
        ' In Visual Basic a Nothing string compares equal to "", so a file that was never named
        ' also opens the dialog. If the dialog is cancelled, nothing is written and sFilename keeps
        ' its name.
        If openDialog = True Or sFilename = "" Then
            Dim sd As New SaveFileDialog()

            sd.FileName = "newfile.mcl"
            sd.InitialDirectory = ""

            sd.Filter = "専用ファイル|*.mcl"

            sd.FilterIndex = 1
            sd.Title = "保存先のファイルを選択してください"

            sd.RestoreDirectory = True

            sd.OverwritePrompt = True
            sd.CheckPathExists = True
            If sd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                sFilename = sd.FileName
            Else
                Exit Sub
            End If
        End If

        ' The file is written only once a name exists, from earlier use or from the dialog above.
        If sFilename <> "" And Not sFilename Is Nothing Then
            Dim userdata As New UserData
            Dim i As Integer

            ' Slot 0 stays Nothing and joins as an empty first field. That is why openFile reads
            ' from index 1.
            Dim tmpNeed(ALLCOUNT) As String
            Dim tmpHave(ALLCOUNT) As String
            For i = 1 To ALLCOUNT
                tmpNeed(i) = lngNeedCount(i).ToString
                tmpHave(i) = lngHaveCount(i).ToString
            Next
            userdata.NeedCount = String.Join(",", tmpNeed)
            userdata.HaveCount = String.Join(",", tmpHave)

            Dim sf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            ' FileMode.Create overwrites an existing file. The dialog's OverwritePrompt has
            ' already asked before a chosen file is replaced.
            Dim st As New System.IO.FileStream(sFilename, System.IO.FileMode.Create)

            'シリアル化して書き込む
            sf.Serialize(st, userdata)
            st.Close()
        End If
    End Sub

    ''' <summary>
    ''' Open, Save and Save As go through the same methods the toolbar uses, so both paths behave
    ''' the same way.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        openFile()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        saveFile(False)
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        saveFile(True)
    End Sub
#End Region

    ''' <summary>
    ''' End stops the program at once after the OK answer. No closing handlers, Finally blocks or
    ''' saveSetting run here.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        If MsgBox("終了しますか？", MsgBoxStyle.OKCancel, "確認") = MsgBoxResult.Ok Then
            End
        End If
    End Sub

#Region "最前面設定切り替え"

    ''' <summary>
    ''' This starts False, so the first toggle puts every window on top.
    ''' </summary>
    Private enableTopMost As Boolean
    ''' <summary>
    ''' One shared flag drives all eight windows, toolbar button 5 and MenuItem18, so their states
    ''' never differ.
    ''' </summary>
    Private Sub toggleTopMost()
        enableTopMost = Not enableTopMost
        MainWindow.TopMost = enableTopMost
        BaseMaterialWindow.TopMost = enableTopMost
        Lv1MaterialWindow.TopMost = enableTopMost
        Lv2MaterialWindow.TopMost = enableTopMost
        Lv4MaterialWindow.TopMost = enableTopMost
        Lv6MaterialWindow.TopMost = enableTopMost
        SmithMaterialWindow.TopMost = enableTopMost
        OtherMaterialWindow.TopMost = enableTopMost

        ToolBar1.Buttons(5).Pushed = enableTopMost
        MenuItem18.Checked = enableTopMost
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        toggleTopMost()
    End Sub

#End Region

    ''' <summary>
    ''' After confirmation it clears the document name and zeroes every need and have control. Unit
    ''' prices and the arrays are left alone until the next setInputValues.
    ''' </summary>
    Private Sub newFile()
        If MsgBox("新規に作成しますか？", MsgBoxStyle.OKCancel, "確認") = MsgBoxResult.Ok Then
            ' With the name cleared, the next Save opens the dialog instead of overwriting the
            ' previous file.
            sFilename = ""
            With BaseMaterialWindow
                .HaveCount1.Value = 0
                .HaveCount2.Value = 0
                .HaveCount3.Value = 0
                .HaveCount4.Value = 0
                .HaveCount5.Value = 0
                .HaveCount6.Value = 0
                .HaveCount7.Value = 0
                .HaveCount8.Value = 0
                .HaveCount9.Value = 0
                .HaveCount10.Value = 0
                .HaveCount11.Value = 0
                .HaveCount12.Value = 0
                .HaveCount13.Value = 0
                .HaveCount14.Value = 0
                .HaveCount15.Value = 0
                .HaveCount16.Value = 0
                .HaveCount17.Value = 0
                .HaveCount18.Value = 0
                .HaveCount19.Value = 0
                .HaveCount20.Value = 0

                .NeedCount1.Value = 0
                .NeedCount2.Value = 0
                .NeedCount3.Value = 0
                .NeedCount4.Value = 0
                .NeedCount5.Value = 0
                .NeedCount6.Value = 0
                .NeedCount7.Value = 0
                .NeedCount8.Value = 0
                .NeedCount9.Value = 0
                .NeedCount10.Value = 0
                .NeedCount11.Value = 0
                .NeedCount12.Value = 0
                .NeedCount13.Value = 0
                .NeedCount14.Value = 0
                .NeedCount15.Value = 0
                .NeedCount16.Value = 0
                .NeedCount17.Value = 0
                .NeedCount18.Value = 0
                .NeedCount19.Value = 0
                .NeedCount20.Value = 0
            End With
            With Lv1MaterialWindow
                .HaveCount1.Value = 0
                .HaveCount2.Value = 0
                .HaveCount3.Value = 0
                .HaveCount4.Value = 0
                .HaveCount5.Value = 0

                .NeedCount1.Value = 0
                .NeedCount2.Value = 0
                .NeedCount3.Value = 0
                .NeedCount4.Value = 0
                .NeedCount5.Value = 0
            End With
            With Lv2MaterialWindow
                .HaveCount1.Value = 0
                .HaveCount2.Value = 0
                .HaveCount3.Value = 0
                .HaveCount4.Value = 0
                .HaveCount5.Value = 0
                .HaveCount6.Value = 0
                .HaveCount7.Value = 0

                .NeedCount1.Value = 0
                .NeedCount2.Value = 0
                .NeedCount3.Value = 0
                .NeedCount4.Value = 0
                .NeedCount5.Value = 0
                .NeedCount6.Value = 0
                .NeedCount7.Value = 0
            End With
            With Lv4MaterialWindow
                .HaveCount1.Value = 0
                .HaveCount2.Value = 0
                .HaveCount3.Value = 0
                .HaveCount4.Value = 0
                .HaveCount5.Value = 0
                .HaveCount6.Value = 0
                .HaveCount7.Value = 0
                .HaveCount8.Value = 0
                .HaveCount9.Value = 0

                .NeedCount1.Value = 0
                .NeedCount2.Value = 0
                .NeedCount3.Value = 0
                .NeedCount4.Value = 0
                .NeedCount5.Value = 0
                .NeedCount6.Value = 0
                .NeedCount7.Value = 0
                .NeedCount8.Value = 0
                .NeedCount9.Value = 0
            End With
            With Lv6MaterialWindow
                .HaveCount1.Value = 0
                .HaveCount2.Value = 0
                .HaveCount3.Value = 0
                .HaveCount4.Value = 0

                .NeedCount1.Value = 0
                .NeedCount2.Value = 0
                .NeedCount3.Value = 0
                .NeedCount4.Value = 0
            End With
            With SmithMaterialWindow
                .HaveCount1.Value = 0
                .HaveCount2.Value = 0
                .HaveCount3.Value = 0
                .HaveCount4.Value = 0

                .NeedCount1.Value = 0
                .NeedCount2.Value = 0
                .NeedCount3.Value = 0
                .NeedCount4.Value = 0
            End With
            With OtherMaterialWindow
                .HaveCount1.Value = 0
                .HaveCount2.Value = 0
                .HaveCount3.Value = 0
                .HaveCount4.Value = 0
                .HaveCount5.Value = 0
                .HaveCount6.Value = 0
                .HaveCount7.Value = 0
                .HaveCount8.Value = 0
                .HaveCount9.Value = 0
                .HaveCount10.Value = 0
                .HaveCount11.Value = 0
                .HaveCount12.Value = 0

                .NeedCount1.Value = 0
                .NeedCount2.Value = 0
                .NeedCount3.Value = 0
                .NeedCount4.Value = 0
                .NeedCount5.Value = 0
                .NeedCount6.Value = 0
                .NeedCount7.Value = 0
                .NeedCount8.Value = 0
                .NeedCount9.Value = 0
                .NeedCount10.Value = 0
                .NeedCount11.Value = 0
                .NeedCount12.Value = 0
            End With
        End If

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        newFile()
    End Sub

    ''' <summary>
    ''' This handler is the one that runs for MenuItem16 and toggles the Other window, number 7.
    ''' </summary>
    Private Sub MenuItem16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        toggleTargetWindowVisible(7)
    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        outputResult()
    End Sub

    ''' <summary>
    ''' The version comes from the running assembly's metadata and follows the form's title text.
    ''' </summary>
    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        MsgBox(Me.Text & " Version " & GetType(Main).Assembly.GetName().Version.ToString(), MsgBoxStyle.OKOnly, "バージョン情報")
    End Sub

    ''' <summary>
    ''' Writes the current contents of both trees and both lists as text. It reflects the last
    ''' Calculate, not the current inputs. Each section has a recipe tree drawn with box characters,
    ''' followed by the flat list.
    ''' </summary>
    Private Sub outputResult()
        Dim sd As New SaveFileDialog()

        sd.FileName = "result.txt"
        sd.InitialDirectory = ""

        sd.Filter = "テキストファイル|*.txt"

        sd.FilterIndex = 1
        sd.Title = "保存先のファイルを選択してください"

        sd.RestoreDirectory = True

        sd.OverwritePrompt = True
        sd.CheckPathExists = True
        If sd.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' The report is written in code page 932. False overwrites any existing file instead of
        ' appending to it.
        Dim sw As New System.IO.StreamWriter(sd.FileName, False, System.Text.Encoding.GetEncoding(932))

        sw.WriteLine("[全必要材料]")
        sw.WriteLine("-材料組成-")
        ' Each root line is written first and its subtree after it. A root with no children gives
        ' an empty string, so WriteLine leaves a blank line.
        Dim num As Integer = MainWindow.TreeView1.Nodes.Count
        Dim i As Integer
        For i = 0 To num - 1
            Dim dgr As TreeNode = MainWindow.TreeView1.Nodes.Item(i)
            sw.WriteLine(dgr.Text)
            ' The subtree string already ends with a newline, so WriteLine adds a blank line after
            ' each root's block.
            Dim str As String = createPartString(dgr, 1)
            sw.WriteLine(str)
        Next
        sw.WriteLine("-基本素材に直した必要材料-")
        num = MainWindow.ListBox1.Items.Count
        For i = 0 To num - 1
            sw.WriteLine(MainWindow.ListBox1.Items.Item(i))
        Next

        ' The leading newlines put two blank lines between the full section and the remaining
        ' section.
        sw.WriteLine("" & vbNewLine & vbNewLine & "[残りの必要材料]")
        sw.WriteLine("-材料組成-")
        num = MainWindow.TreeView2.Nodes.Count
        For i = 0 To num - 1
            Dim dgr As TreeNode = MainWindow.TreeView2.Nodes.Item(i)
            sw.WriteLine(dgr.Text)
            Dim str As String = createPartString(dgr, 1)
            sw.WriteLine(str)
        Next
        sw.WriteLine("-基本素材に直した必要材料-")
        num = MainWindow.ListBox2.Items.Count
        For i = 0 To num - 1
            sw.WriteLine(MainWindow.ListBox2.Items.Item(i))
        Next

        sw.Close()
    End Sub

    Private Function createPartString(ByVal parent As TreeNode, ByVal depth As Integer) As String
        Dim num As Integer = parent.Nodes.Count
        Dim base As String = "　" & rptStr("｜", depth - 1)
        Dim str As String = ""

        If num > 0 Then
            Dim i As Integer
            ' Every child but the last gets "├", and its subtree is appended right after its own
            ' line.
            For i = 0 To num - 2
                Dim dgr As TreeNode = parent.Nodes.Item(i)
                str &= base & "├" & dgr.Text & vbNewLine
                str &= createPartString(dgr, depth + 1)
            Next

            ' The last child gets "└" so the branch closes. This runs only when num > 0, so
            ' Item(num − 1) always exists.
            Dim dgr2 As TreeNode = parent.Nodes.Item(num - 1)
            str &= base & "└" & dgr2.Text & vbNewLine
            str &= createPartString(dgr2, depth + 1)
        End If

        Return str
    End Function

    ''' <summary>
    ''' Concatenates str cnt times. A cnt of 0 or less returns an empty string, which is what depth
    ''' 1 relies on.
    ''' </summary>
    Private Function rptStr(ByVal str As String, ByVal cnt As Integer) As String
        Dim tmp As String = ""

        Dim i As Integer
        For i = 1 To cnt
            tmp &= str
        Next

        Return tmp
    End Function
End Class
