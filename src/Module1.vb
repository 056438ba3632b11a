''' <summary>
''' Shared state for a crafting-material calculator: size constants, references to the material
''' windows, and parallel arrays indexed by material number. initMaterialName fills the name table
''' at indices 1 to ALLCOUNT, and the count, copy and price arrays use the same numbering, so one
''' index refers to one material everywhere. Index 0 is never given a name. FindControl does a
''' recursive, name-based search through a control tree.
''' </summary>
Module Module1
    Public lngNeedSumPrice As Long
    Public lngHaveSumPrice As Long
    '職業とレベル
    Public Const BASECOUNT As Integer = 20    '最大20職
    Public Const LV1COUNT As Integer = 5    'Lv1～5まで
    Public Const LV2COUNT As Integer = 7    'Lv20～70まで
    Public Const LV4COUNT As Integer = 9    'Lv82～90まで
    Public Const LV6COUNT As Integer = 4    'Lv107～110まで
    '材料区分数(加工品、ジェムストーン、クリスタル)
    Public Const SMITHCOUNT As Integer = 4
    Public Const OTHERCOUNT As Integer = 12
    ''' <summary>
    ''' Highest material index; initMaterialName uses 1 through 61, with the last entry written at
    ''' ALLCOUNT itself.
    ''' </summary>
    Public Const ALLCOUNT As Integer = 61

    Public MainWindow As Main '画面呼び出し用
    Public BaseMaterialWindow As BaseMaterial
    Public Lv1MaterialWindow As Lv1Material
    Public Lv2MaterialWindow As Lv2Material
    Public Lv4MaterialWindow As Lv4Material
    Public Lv6MaterialWindow As Lv6Material
    Public SmithMaterialWindow As SmithMaterial
    Public OtherMaterialWindow As OtherMaterial

    ''' <summary>
    ''' VB array bounds are upper limits, so each array has 62 slots (0 to 61), and the material
    ''' index maps directly to the slot.
    ''' </summary>
    Public lngNeedCount(ALLCOUNT) As Long    '各階層で必要な個数
    Public lngNeedCopy(ALLCOUNT) As Long     '計算表示用複製
    Public lngHaveCount(ALLCOUNT) As Long    '各階層で所持している個数
    Public lngHaveCopy(ALLCOUNT) As Long     '計算表示用複製
    Public lngUnitPrice(ALLCOUNT) As Long    '元帳から取得した単価(最終的に平均単価となる)
    Public strMaterialName(ALLCOUNT) As String   '素材名
    ''' <summary>
    ''' Declared with BASECOUNT, so it has 21 slots (0 to 20).
    ''' </summary>
    Public lngNeedBaseMaterial(BASECOUNT) As Long    '基本素材の必要数量（主材料・副素材・強化素材）

    ''' <summary>
    ''' Searches depth-first and returns the first control named nSearchName, or Nothing if none
    ''' matches, because the function ends without a Return.
    ''' </summary>
    Public Function FindControl(ByVal hParent As Control, ByVal nSearchName As String) As Control
        Dim c As Control
        For Each c In hParent.Controls
            ' Descendants are searched before the child's own name is checked, so if a panel named
            ' "x" contains a control also named "x", the inner control is returned.
            If c.HasChildren Then
                Dim a As Control = FindControl(c, nSearchName)
                If Not a Is Nothing Then
                    Return a
                End If
            End If
            ' Name comparison uses the default Option Compare setting, which is binary unless
            ' changed.
            If c.Name = nSearchName Then
                Return c
            End If
        Next
    End Function

    ''' <summary>
    ''' Only assigns names; the count and price arrays are left as they are.
    ''' </summary>
    Sub initMaterialName()
        strMaterialName(1) = "アダマンタイト"
        strMaterialName(2) = "糸"
        strMaterialName(3) = "オリハルコン原石"
        strMaterialName(4) = "研磨剤"
        strMaterialName(5) = "黒炭"
        strMaterialName(6) = "シルバー"
        strMaterialName(7) = "スウェード"
        strMaterialName(8) = "炭"
        strMaterialName(9) = "鉄鉱石"
        strMaterialName(10) = "動物の皮"
        strMaterialName(11) = "動物の骨"
        strMaterialName(12) = "ピューリファイストーン"
        strMaterialName(13) = "幹"
        strMaterialName(14) = "ミスリル原石"
        strMaterialName(15) = "エンリア"
        strMaterialName(16) = "アソペ"
        strMaterialName(17) = "ソンズ"
        strMaterialName(18) = "型の強化剤"
        strMaterialName(19) = "型の潤滑剤"
        strMaterialName(20) = "型の接着剤"
        strMaterialName(21) = "レザー"
        strMaterialName(22) = "ハードストラップ"
        strMaterialName(23) = "ラフボーンパウダー"
        strMaterialName(24) = "コークス"
        strMaterialName(25) = "鋼鉄"
        strMaterialName(26) = "強化糸"
        strMaterialName(27) = "高級スウェード"
        strMaterialName(28) = "合成コークス"
        strMaterialName(29) = "コンポジットストラップ"
        strMaterialName(30) = "銀製の鋳型"
        strMaterialName(31) = "鋼鉄の鋳型"
        strMaterialName(32) = "純白の研磨剤"
        strMaterialName(33) = "金属繊維"
        strMaterialName(34) = "高級レザー"
        strMaterialName(35) = "ミスリル合金"
        strMaterialName(36) = "オリハルコン"
        strMaterialName(37) = "鍛冶屋の型"
        strMaterialName(38) = "職人の型"
        strMaterialName(39) = "金属強化剤"
        strMaterialName(40) = "金属糸"
        strMaterialName(41) = "補強板"
        strMaterialName(42) = "マエストロの金床"
        strMaterialName(43) = "マエストロの金敷"
        strMaterialName(44) = "マエストロの鋳型"
        strMaterialName(45) = "刀工の型"
        strMaterialName(46) = "レオニンの鋳型"
        strMaterialName(47) = "アークスミスの金床"
        strMaterialName(48) = "ウォースミスの金敷"
        strMaterialName(49) = "ウォースミスの鋳型"
        strMaterialName(50) = "製作図"
        strMaterialName(51) = "主材料"
        strMaterialName(52) = "Sグレードジェムストーン"
        strMaterialName(53) = "Aグレードジェムストーン"
        strMaterialName(54) = "Bグレードジェムストーン"
        strMaterialName(55) = "Cグレードジェムストーン"
        strMaterialName(56) = "Dグレードジェムストーン"
        strMaterialName(57) = "Sグレードクリスタル"
        strMaterialName(58) = "Aグレードクリスタル"
        strMaterialName(59) = "Bグレードクリスタル"
        strMaterialName(60) = "Cグレードクリスタル"
        ' Using ALLCOUNT keeps the last name on the arrays' upper bound.
        strMaterialName(ALLCOUNT) = "Dグレードクリスタル"
    End Sub
End Module
