Partial Public Class BaseMaterial
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ' Windows フォーム デザイナによって必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更してください。
    'コード エディタを使って変更しないでください。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

    Friend WithEvents UnitPrice5 As System.Windows.Forms.TextBox
	Friend WithEvents UnitPrice4 As System.Windows.Forms.TextBox
	Friend WithEvents UnitPrice3 As System.Windows.Forms.TextBox
	Friend WithEvents UnitPrice2 As System.Windows.Forms.TextBox
	Friend WithEvents HaveCount5 As System.Windows.Forms.NumericUpDown
	Friend WithEvents NeedCount5 As System.Windows.Forms.NumericUpDown
	Friend WithEvents HaveCount4 As System.Windows.Forms.NumericUpDown
	Friend WithEvents NeedCount4 As System.Windows.Forms.NumericUpDown
	Friend WithEvents HaveCount3 As System.Windows.Forms.NumericUpDown
	Friend WithEvents NeedCount3 As System.Windows.Forms.NumericUpDown
	Friend WithEvents HaveCount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NeedCount7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice7 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice6 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice13 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice14 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice12 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice11 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice10 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice9 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice8 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice1 As System.Windows.Forms.TextBox
    Friend WithEvents NeedCount10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice19 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice18 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice17 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice16 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice15 As System.Windows.Forms.TextBox
    Friend WithEvents NeedCount15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name6 As System.Windows.Forms.Label
    Friend WithEvents Name5 As System.Windows.Forms.Label
    Friend WithEvents Name4 As System.Windows.Forms.Label
    Friend WithEvents Name3 As System.Windows.Forms.Label
    Friend WithEvents Name2 As System.Windows.Forms.Label
    Friend WithEvents Name7 As System.Windows.Forms.Label
    Friend WithEvents Name8 As System.Windows.Forms.Label
    Friend WithEvents Name9 As System.Windows.Forms.Label
    Friend WithEvents Name10 As System.Windows.Forms.Label
    Friend WithEvents Name11 As System.Windows.Forms.Label
    Friend WithEvents Name12 As System.Windows.Forms.Label
    Friend WithEvents Name13 As System.Windows.Forms.Label
    Friend WithEvents Name14 As System.Windows.Forms.Label
    Friend WithEvents Name15 As System.Windows.Forms.Label
    Friend WithEvents Name16 As System.Windows.Forms.Label
    Friend WithEvents Name18 As System.Windows.Forms.Label
    Friend WithEvents Name19 As System.Windows.Forms.Label
    Friend WithEvents Name20 As System.Windows.Forms.Label
    Friend WithEvents Name1 As System.Windows.Forms.Label
    Friend WithEvents Name17 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice20 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount20 As System.Windows.Forms.NumericUpDown
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Name6 = New System.Windows.Forms.Label
        Me.Name5 = New System.Windows.Forms.Label
        Me.UnitPrice5 = New System.Windows.Forms.TextBox
        Me.UnitPrice4 = New System.Windows.Forms.TextBox
        Me.UnitPrice3 = New System.Windows.Forms.TextBox
        Me.UnitPrice2 = New System.Windows.Forms.TextBox
        Me.UnitPrice1 = New System.Windows.Forms.TextBox
        Me.HaveCount5 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount5 = New System.Windows.Forms.NumericUpDown
        Me.HaveCount4 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount4 = New System.Windows.Forms.NumericUpDown
        Me.Name4 = New System.Windows.Forms.Label
        Me.HaveCount3 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount3 = New System.Windows.Forms.NumericUpDown
        Me.Name3 = New System.Windows.Forms.Label
        Me.HaveCount2 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount2 = New System.Windows.Forms.NumericUpDown
        Me.Name2 = New System.Windows.Forms.Label
        Me.HaveCount1 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Name7 = New System.Windows.Forms.Label
        Me.UnitPrice7 = New System.Windows.Forms.TextBox
        Me.HaveCount7 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount7 = New System.Windows.Forms.NumericUpDown
        Me.Name8 = New System.Windows.Forms.Label
        Me.UnitPrice6 = New System.Windows.Forms.TextBox
        Me.HaveCount6 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount6 = New System.Windows.Forms.NumericUpDown
        Me.Name9 = New System.Windows.Forms.Label
        Me.UnitPrice13 = New System.Windows.Forms.TextBox
        Me.HaveCount13 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount13 = New System.Windows.Forms.NumericUpDown
        Me.Name10 = New System.Windows.Forms.Label
        Me.UnitPrice14 = New System.Windows.Forms.TextBox
        Me.HaveCount14 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount14 = New System.Windows.Forms.NumericUpDown
        Me.Name11 = New System.Windows.Forms.Label
        Me.Name12 = New System.Windows.Forms.Label
        Me.UnitPrice12 = New System.Windows.Forms.TextBox
        Me.UnitPrice11 = New System.Windows.Forms.TextBox
        Me.UnitPrice10 = New System.Windows.Forms.TextBox
        Me.UnitPrice9 = New System.Windows.Forms.TextBox
        Me.UnitPrice8 = New System.Windows.Forms.TextBox
        Me.HaveCount12 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount12 = New System.Windows.Forms.NumericUpDown
        Me.HaveCount11 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount11 = New System.Windows.Forms.NumericUpDown
        Me.Name13 = New System.Windows.Forms.Label
        Me.HaveCount10 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount10 = New System.Windows.Forms.NumericUpDown
        Me.Name14 = New System.Windows.Forms.Label
        Me.HaveCount9 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount9 = New System.Windows.Forms.NumericUpDown
        Me.Name15 = New System.Windows.Forms.Label
        Me.HaveCount8 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount8 = New System.Windows.Forms.NumericUpDown
        Me.Name16 = New System.Windows.Forms.Label
        Me.UnitPrice19 = New System.Windows.Forms.TextBox
        Me.HaveCount19 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount19 = New System.Windows.Forms.NumericUpDown
        Me.UnitPrice20 = New System.Windows.Forms.TextBox
        Me.HaveCount20 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount20 = New System.Windows.Forms.NumericUpDown
        Me.Name18 = New System.Windows.Forms.Label
        Me.Name19 = New System.Windows.Forms.Label
        Me.UnitPrice18 = New System.Windows.Forms.TextBox
        Me.UnitPrice17 = New System.Windows.Forms.TextBox
        Me.UnitPrice16 = New System.Windows.Forms.TextBox
        Me.UnitPrice15 = New System.Windows.Forms.TextBox
        Me.HaveCount18 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount18 = New System.Windows.Forms.NumericUpDown
        Me.HaveCount17 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount17 = New System.Windows.Forms.NumericUpDown
        Me.Name20 = New System.Windows.Forms.Label
        Me.HaveCount16 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount16 = New System.Windows.Forms.NumericUpDown
        Me.Name1 = New System.Windows.Forms.Label
        Me.HaveCount15 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount15 = New System.Windows.Forms.NumericUpDown
        Me.Name17 = New System.Windows.Forms.Label
        CType(Me.HaveCount5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Name6
        '
        Me.Name6.Location = New System.Drawing.Point(8, 144)
        Me.Name6.Name = "Name6"
        Me.Name6.Size = New System.Drawing.Size(48, 16)
        Me.Name6.TabIndex = 100
        Me.Name6.Text = "シルバー"
        '
        'Name5
        '
        Me.Name5.Location = New System.Drawing.Point(8, 120)
        Me.Name5.Name = "Name5"
        Me.Name5.Size = New System.Drawing.Size(32, 16)
        Me.Name5.TabIndex = 99
        Me.Name5.Text = "黒炭"
        '
        'UnitPrice5
        '
        Me.UnitPrice5.Location = New System.Drawing.Point(240, 120)
        Me.UnitPrice5.Name = "UnitPrice5"
        Me.UnitPrice5.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice5.TabIndex = 98
        Me.UnitPrice5.Tag = "5"
        Me.UnitPrice5.Text = "0"
        Me.UnitPrice5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice4
        '
        Me.UnitPrice4.Location = New System.Drawing.Point(240, 96)
        Me.UnitPrice4.Name = "UnitPrice4"
        Me.UnitPrice4.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice4.TabIndex = 95
        Me.UnitPrice4.Tag = "4"
        Me.UnitPrice4.Text = "0"
        Me.UnitPrice4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice3
        '
        Me.UnitPrice3.Location = New System.Drawing.Point(240, 72)
        Me.UnitPrice3.Name = "UnitPrice3"
        Me.UnitPrice3.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice3.TabIndex = 91
        Me.UnitPrice3.Tag = "3"
        Me.UnitPrice3.Text = "0"
        Me.UnitPrice3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice2
        '
        Me.UnitPrice2.Location = New System.Drawing.Point(240, 48)
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice2.TabIndex = 87
        Me.UnitPrice2.Tag = "2"
        Me.UnitPrice2.Text = "0"
        Me.UnitPrice2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice1
        '
        Me.UnitPrice1.Location = New System.Drawing.Point(240, 24)
        Me.UnitPrice1.Name = "UnitPrice1"
        Me.UnitPrice1.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice1.TabIndex = 83
        Me.UnitPrice1.Tag = "1"
        Me.UnitPrice1.Text = "0"
        Me.UnitPrice1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount5
        '
        Me.HaveCount5.Location = New System.Drawing.Point(184, 120)
        Me.HaveCount5.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount5.Name = "HaveCount5"
        Me.HaveCount5.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount5.TabIndex = 97
        Me.HaveCount5.Tag = "5"
        Me.HaveCount5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount5
        '
        Me.NeedCount5.Location = New System.Drawing.Point(128, 120)
        Me.NeedCount5.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount5.Name = "NeedCount5"
        Me.NeedCount5.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount5.TabIndex = 96
        Me.NeedCount5.Tag = "5"
        Me.NeedCount5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount4
        '
        Me.HaveCount4.Location = New System.Drawing.Point(184, 96)
        Me.HaveCount4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount4.Name = "HaveCount4"
        Me.HaveCount4.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount4.TabIndex = 94
        Me.HaveCount4.Tag = "4"
        Me.HaveCount4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount4
        '
        Me.NeedCount4.Location = New System.Drawing.Point(128, 96)
        Me.NeedCount4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount4.Name = "NeedCount4"
        Me.NeedCount4.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount4.TabIndex = 93
        Me.NeedCount4.Tag = "4"
        Me.NeedCount4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name4
        '
        Me.Name4.Location = New System.Drawing.Point(8, 96)
        Me.Name4.Name = "Name4"
        Me.Name4.Size = New System.Drawing.Size(48, 16)
        Me.Name4.TabIndex = 92
        Me.Name4.Text = "研磨剤"
        '
        'HaveCount3
        '
        Me.HaveCount3.Location = New System.Drawing.Point(184, 72)
        Me.HaveCount3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount3.Name = "HaveCount3"
        Me.HaveCount3.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount3.TabIndex = 90
        Me.HaveCount3.Tag = "3"
        Me.HaveCount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount3
        '
        Me.NeedCount3.Location = New System.Drawing.Point(128, 72)
        Me.NeedCount3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount3.Name = "NeedCount3"
        Me.NeedCount3.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount3.TabIndex = 89
        Me.NeedCount3.Tag = "3"
        Me.NeedCount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name3
        '
        Me.Name3.Location = New System.Drawing.Point(8, 72)
        Me.Name3.Name = "Name3"
        Me.Name3.Size = New System.Drawing.Size(88, 16)
        Me.Name3.TabIndex = 88
        Me.Name3.Text = "オリハルコン原石"
        '
        'HaveCount2
        '
        Me.HaveCount2.Location = New System.Drawing.Point(184, 48)
        Me.HaveCount2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount2.Name = "HaveCount2"
        Me.HaveCount2.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount2.TabIndex = 86
        Me.HaveCount2.Tag = "2"
        Me.HaveCount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount2
        '
        Me.NeedCount2.Location = New System.Drawing.Point(128, 48)
        Me.NeedCount2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount2.Name = "NeedCount2"
        Me.NeedCount2.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount2.TabIndex = 85
        Me.NeedCount2.Tag = "2"
        Me.NeedCount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name2
        '
        Me.Name2.Location = New System.Drawing.Point(8, 48)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(16, 16)
        Me.Name2.TabIndex = 84
        Me.Name2.Text = "糸"
        '
        'HaveCount1
        '
        Me.HaveCount1.Location = New System.Drawing.Point(184, 24)
        Me.HaveCount1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount1.Name = "HaveCount1"
        Me.HaveCount1.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount1.TabIndex = 82
        Me.HaveCount1.Tag = "1"
        Me.HaveCount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount1
        '
        Me.NeedCount1.Location = New System.Drawing.Point(128, 24)
        Me.NeedCount1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount1.Name = "NeedCount1"
        Me.NeedCount1.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount1.TabIndex = 81
        Me.NeedCount1.Tag = "1"
        Me.NeedCount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 16)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "素材名　　　　　　　　　　必要数 　　所持数 　　単価"
        '
        'Name7
        '
        Me.Name7.Location = New System.Drawing.Point(8, 168)
        Me.Name7.Name = "Name7"
        Me.Name7.Size = New System.Drawing.Size(56, 16)
        Me.Name7.TabIndex = 105
        Me.Name7.Text = "スウェード"
        '
        'UnitPrice7
        '
        Me.UnitPrice7.Location = New System.Drawing.Point(240, 168)
        Me.UnitPrice7.Name = "UnitPrice7"
        Me.UnitPrice7.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice7.TabIndex = 104
        Me.UnitPrice7.Tag = "7"
        Me.UnitPrice7.Text = "0"
        Me.UnitPrice7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount7
        '
        Me.HaveCount7.Location = New System.Drawing.Point(184, 168)
        Me.HaveCount7.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount7.Name = "HaveCount7"
        Me.HaveCount7.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount7.TabIndex = 103
        Me.HaveCount7.Tag = "7"
        Me.HaveCount7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount7
        '
        Me.NeedCount7.Location = New System.Drawing.Point(128, 168)
        Me.NeedCount7.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount7.Name = "NeedCount7"
        Me.NeedCount7.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount7.TabIndex = 102
        Me.NeedCount7.Tag = "7"
        Me.NeedCount7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name8
        '
        Me.Name8.Location = New System.Drawing.Point(8, 192)
        Me.Name8.Name = "Name8"
        Me.Name8.Size = New System.Drawing.Size(16, 16)
        Me.Name8.TabIndex = 109
        Me.Name8.Text = "炭"
        '
        'UnitPrice6
        '
        Me.UnitPrice6.Location = New System.Drawing.Point(240, 144)
        Me.UnitPrice6.Name = "UnitPrice6"
        Me.UnitPrice6.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice6.TabIndex = 108
        Me.UnitPrice6.Tag = "6"
        Me.UnitPrice6.Text = "0"
        Me.UnitPrice6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount6
        '
        Me.HaveCount6.Location = New System.Drawing.Point(184, 144)
        Me.HaveCount6.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount6.Name = "HaveCount6"
        Me.HaveCount6.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount6.TabIndex = 107
        Me.HaveCount6.Tag = "6"
        Me.HaveCount6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount6
        '
        Me.NeedCount6.Location = New System.Drawing.Point(128, 144)
        Me.NeedCount6.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount6.Name = "NeedCount6"
        Me.NeedCount6.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount6.TabIndex = 106
        Me.NeedCount6.Tag = "6"
        Me.NeedCount6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name9
        '
        Me.Name9.Location = New System.Drawing.Point(8, 216)
        Me.Name9.Name = "Name9"
        Me.Name9.Size = New System.Drawing.Size(48, 16)
        Me.Name9.TabIndex = 137
        Me.Name9.Text = "鉄鉱石"
        '
        'UnitPrice13
        '
        Me.UnitPrice13.Location = New System.Drawing.Point(240, 312)
        Me.UnitPrice13.Name = "UnitPrice13"
        Me.UnitPrice13.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice13.TabIndex = 136
        Me.UnitPrice13.Tag = "13"
        Me.UnitPrice13.Text = "0"
        Me.UnitPrice13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount13
        '
        Me.HaveCount13.Location = New System.Drawing.Point(184, 312)
        Me.HaveCount13.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount13.Name = "HaveCount13"
        Me.HaveCount13.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount13.TabIndex = 135
        Me.HaveCount13.Tag = "13"
        Me.HaveCount13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount13
        '
        Me.NeedCount13.Location = New System.Drawing.Point(128, 312)
        Me.NeedCount13.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount13.Name = "NeedCount13"
        Me.NeedCount13.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount13.TabIndex = 134
        Me.NeedCount13.Tag = "13"
        Me.NeedCount13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name10
        '
        Me.Name10.Location = New System.Drawing.Point(8, 240)
        Me.Name10.Name = "Name10"
        Me.Name10.Size = New System.Drawing.Size(56, 16)
        Me.Name10.TabIndex = 133
        Me.Name10.Text = "動物の皮"
        '
        'UnitPrice14
        '
        Me.UnitPrice14.Location = New System.Drawing.Point(240, 336)
        Me.UnitPrice14.Name = "UnitPrice14"
        Me.UnitPrice14.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice14.TabIndex = 132
        Me.UnitPrice14.Tag = "14"
        Me.UnitPrice14.Text = "0"
        Me.UnitPrice14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount14
        '
        Me.HaveCount14.Location = New System.Drawing.Point(184, 336)
        Me.HaveCount14.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount14.Name = "HaveCount14"
        Me.HaveCount14.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount14.TabIndex = 131
        Me.HaveCount14.Tag = "14"
        Me.HaveCount14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount14
        '
        Me.NeedCount14.Location = New System.Drawing.Point(128, 336)
        Me.NeedCount14.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount14.Name = "NeedCount14"
        Me.NeedCount14.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount14.TabIndex = 130
        Me.NeedCount14.Tag = "14"
        Me.NeedCount14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name11
        '
        Me.Name11.Location = New System.Drawing.Point(8, 264)
        Me.Name11.Name = "Name11"
        Me.Name11.Size = New System.Drawing.Size(56, 16)
        Me.Name11.TabIndex = 129
        Me.Name11.Text = "動物の骨"
        '
        'Name12
        '
        Me.Name12.Location = New System.Drawing.Point(8, 288)
        Me.Name12.Name = "Name12"
        Me.Name12.Size = New System.Drawing.Size(104, 16)
        Me.Name12.TabIndex = 128
        Me.Name12.Text = "ピューリファイストーン"
        '
        'UnitPrice12
        '
        Me.UnitPrice12.Location = New System.Drawing.Point(240, 288)
        Me.UnitPrice12.Name = "UnitPrice12"
        Me.UnitPrice12.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice12.TabIndex = 127
        Me.UnitPrice12.Tag = "12"
        Me.UnitPrice12.Text = "0"
        Me.UnitPrice12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice11
        '
        Me.UnitPrice11.Location = New System.Drawing.Point(240, 264)
        Me.UnitPrice11.Name = "UnitPrice11"
        Me.UnitPrice11.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice11.TabIndex = 124
        Me.UnitPrice11.Tag = "11"
        Me.UnitPrice11.Text = "0"
        Me.UnitPrice11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice10
        '
        Me.UnitPrice10.Location = New System.Drawing.Point(240, 240)
        Me.UnitPrice10.Name = "UnitPrice10"
        Me.UnitPrice10.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice10.TabIndex = 120
        Me.UnitPrice10.Tag = "10"
        Me.UnitPrice10.Text = "0"
        Me.UnitPrice10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice9
        '
        Me.UnitPrice9.Location = New System.Drawing.Point(240, 216)
        Me.UnitPrice9.Name = "UnitPrice9"
        Me.UnitPrice9.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice9.TabIndex = 116
        Me.UnitPrice9.Tag = "9"
        Me.UnitPrice9.Text = "0"
        Me.UnitPrice9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice8
        '
        Me.UnitPrice8.Location = New System.Drawing.Point(240, 192)
        Me.UnitPrice8.Name = "UnitPrice8"
        Me.UnitPrice8.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice8.TabIndex = 112
        Me.UnitPrice8.Tag = "8"
        Me.UnitPrice8.Text = "0"
        Me.UnitPrice8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount12
        '
        Me.HaveCount12.Location = New System.Drawing.Point(184, 288)
        Me.HaveCount12.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount12.Name = "HaveCount12"
        Me.HaveCount12.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount12.TabIndex = 126
        Me.HaveCount12.Tag = "12"
        Me.HaveCount12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount12
        '
        Me.NeedCount12.Location = New System.Drawing.Point(128, 288)
        Me.NeedCount12.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount12.Name = "NeedCount12"
        Me.NeedCount12.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount12.TabIndex = 125
        Me.NeedCount12.Tag = "12"
        Me.NeedCount12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount11
        '
        Me.HaveCount11.Location = New System.Drawing.Point(184, 264)
        Me.HaveCount11.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount11.Name = "HaveCount11"
        Me.HaveCount11.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount11.TabIndex = 123
        Me.HaveCount11.Tag = "11"
        Me.HaveCount11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount11
        '
        Me.NeedCount11.Location = New System.Drawing.Point(128, 264)
        Me.NeedCount11.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount11.Name = "NeedCount11"
        Me.NeedCount11.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount11.TabIndex = 122
        Me.NeedCount11.Tag = "11"
        Me.NeedCount11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name13
        '
        Me.Name13.Location = New System.Drawing.Point(8, 312)
        Me.Name13.Name = "Name13"
        Me.Name13.Size = New System.Drawing.Size(16, 16)
        Me.Name13.TabIndex = 121
        Me.Name13.Text = "幹"
        '
        'HaveCount10
        '
        Me.HaveCount10.Location = New System.Drawing.Point(184, 240)
        Me.HaveCount10.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount10.Name = "HaveCount10"
        Me.HaveCount10.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount10.TabIndex = 119
        Me.HaveCount10.Tag = "10"
        Me.HaveCount10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount10
        '
        Me.NeedCount10.Location = New System.Drawing.Point(128, 240)
        Me.NeedCount10.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount10.Name = "NeedCount10"
        Me.NeedCount10.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount10.TabIndex = 118
        Me.NeedCount10.Tag = "10"
        Me.NeedCount10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name14
        '
        Me.Name14.Location = New System.Drawing.Point(8, 336)
        Me.Name14.Name = "Name14"
        Me.Name14.Size = New System.Drawing.Size(64, 16)
        Me.Name14.TabIndex = 117
        Me.Name14.Text = "ミスリル原石"
        '
        'HaveCount9
        '
        Me.HaveCount9.Location = New System.Drawing.Point(184, 216)
        Me.HaveCount9.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount9.Name = "HaveCount9"
        Me.HaveCount9.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount9.TabIndex = 115
        Me.HaveCount9.Tag = "9"
        Me.HaveCount9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount9
        '
        Me.NeedCount9.Location = New System.Drawing.Point(128, 216)
        Me.NeedCount9.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount9.Name = "NeedCount9"
        Me.NeedCount9.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount9.TabIndex = 114
        Me.NeedCount9.Tag = "9"
        Me.NeedCount9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name15
        '
        Me.Name15.Location = New System.Drawing.Point(8, 360)
        Me.Name15.Name = "Name15"
        Me.Name15.Size = New System.Drawing.Size(40, 16)
        Me.Name15.TabIndex = 113
        Me.Name15.Text = "エンリア"
        '
        'HaveCount8
        '
        Me.HaveCount8.Location = New System.Drawing.Point(184, 192)
        Me.HaveCount8.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount8.Name = "HaveCount8"
        Me.HaveCount8.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount8.TabIndex = 111
        Me.HaveCount8.Tag = "8"
        Me.HaveCount8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount8
        '
        Me.NeedCount8.Location = New System.Drawing.Point(128, 192)
        Me.NeedCount8.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount8.Name = "NeedCount8"
        Me.NeedCount8.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount8.TabIndex = 110
        Me.NeedCount8.Tag = "8"
        Me.NeedCount8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name16
        '
        Me.Name16.Location = New System.Drawing.Point(8, 384)
        Me.Name16.Name = "Name16"
        Me.Name16.Size = New System.Drawing.Size(34, 16)
        Me.Name16.TabIndex = 161
        Me.Name16.Text = "アソペ"
        '
        'UnitPrice19
        '
        Me.UnitPrice19.Location = New System.Drawing.Point(240, 456)
        Me.UnitPrice19.Name = "UnitPrice19"
        Me.UnitPrice19.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice19.TabIndex = 160
        Me.UnitPrice19.Tag = "19"
        Me.UnitPrice19.Text = "0"
        Me.UnitPrice19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount19
        '
        Me.HaveCount19.Location = New System.Drawing.Point(184, 456)
        Me.HaveCount19.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount19.Name = "HaveCount19"
        Me.HaveCount19.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount19.TabIndex = 159
        Me.HaveCount19.Tag = "19"
        Me.HaveCount19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount19
        '
        Me.NeedCount19.Location = New System.Drawing.Point(128, 456)
        Me.NeedCount19.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount19.Name = "NeedCount19"
        Me.NeedCount19.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount19.TabIndex = 158
        Me.NeedCount19.Tag = "19"
        Me.NeedCount19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice20
        '
        Me.UnitPrice20.Location = New System.Drawing.Point(240, 480)
        Me.UnitPrice20.Name = "UnitPrice20"
        Me.UnitPrice20.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice20.TabIndex = 156
        Me.UnitPrice20.Tag = "20"
        Me.UnitPrice20.Text = "0"
        Me.UnitPrice20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount20
        '
        Me.HaveCount20.Location = New System.Drawing.Point(184, 480)
        Me.HaveCount20.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount20.Name = "HaveCount20"
        Me.HaveCount20.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount20.TabIndex = 155
        Me.HaveCount20.Tag = "20"
        Me.HaveCount20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount20
        '
        Me.NeedCount20.Location = New System.Drawing.Point(128, 480)
        Me.NeedCount20.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount20.Name = "NeedCount20"
        Me.NeedCount20.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount20.TabIndex = 154
        Me.NeedCount20.Tag = "20"
        Me.NeedCount20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name18
        '
        Me.Name18.Location = New System.Drawing.Point(8, 432)
        Me.Name18.Name = "Name18"
        Me.Name18.Size = New System.Drawing.Size(64, 16)
        Me.Name18.TabIndex = 153
        Me.Name18.Text = "型の強化剤"
        '
        'Name19
        '
        Me.Name19.Location = New System.Drawing.Point(8, 456)
        Me.Name19.Name = "Name19"
        Me.Name19.Size = New System.Drawing.Size(64, 16)
        Me.Name19.TabIndex = 152
        Me.Name19.Text = "型の潤滑剤"
        '
        'UnitPrice18
        '
        Me.UnitPrice18.Location = New System.Drawing.Point(240, 432)
        Me.UnitPrice18.Name = "UnitPrice18"
        Me.UnitPrice18.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice18.TabIndex = 151
        Me.UnitPrice18.Tag = "18"
        Me.UnitPrice18.Text = "0"
        Me.UnitPrice18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice17
        '
        Me.UnitPrice17.Location = New System.Drawing.Point(240, 408)
        Me.UnitPrice17.Name = "UnitPrice17"
        Me.UnitPrice17.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice17.TabIndex = 148
        Me.UnitPrice17.Tag = "17"
        Me.UnitPrice17.Text = "0"
        Me.UnitPrice17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice16
        '
        Me.UnitPrice16.Location = New System.Drawing.Point(240, 384)
        Me.UnitPrice16.Name = "UnitPrice16"
        Me.UnitPrice16.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice16.TabIndex = 144
        Me.UnitPrice16.Tag = "16"
        Me.UnitPrice16.Text = "0"
        Me.UnitPrice16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice15
        '
        Me.UnitPrice15.Location = New System.Drawing.Point(240, 360)
        Me.UnitPrice15.Name = "UnitPrice15"
        Me.UnitPrice15.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice15.TabIndex = 140
        Me.UnitPrice15.Tag = "15"
        Me.UnitPrice15.Text = "0"
        Me.UnitPrice15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount18
        '
        Me.HaveCount18.Location = New System.Drawing.Point(184, 432)
        Me.HaveCount18.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount18.Name = "HaveCount18"
        Me.HaveCount18.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount18.TabIndex = 150
        Me.HaveCount18.Tag = "18"
        Me.HaveCount18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount18
        '
        Me.NeedCount18.Location = New System.Drawing.Point(128, 432)
        Me.NeedCount18.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount18.Name = "NeedCount18"
        Me.NeedCount18.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount18.TabIndex = 149
        Me.NeedCount18.Tag = "18"
        Me.NeedCount18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount17
        '
        Me.HaveCount17.Location = New System.Drawing.Point(184, 408)
        Me.HaveCount17.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount17.Name = "HaveCount17"
        Me.HaveCount17.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount17.TabIndex = 147
        Me.HaveCount17.Tag = "17"
        Me.HaveCount17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount17
        '
        Me.NeedCount17.Location = New System.Drawing.Point(128, 408)
        Me.NeedCount17.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount17.Name = "NeedCount17"
        Me.NeedCount17.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount17.TabIndex = 146
        Me.NeedCount17.Tag = "17"
        Me.NeedCount17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name20
        '
        Me.Name20.Location = New System.Drawing.Point(8, 480)
        Me.Name20.Name = "Name20"
        Me.Name20.Size = New System.Drawing.Size(64, 16)
        Me.Name20.TabIndex = 145
        Me.Name20.Text = "型の接着剤"
        '
        'HaveCount16
        '
        Me.HaveCount16.Location = New System.Drawing.Point(184, 384)
        Me.HaveCount16.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount16.Name = "HaveCount16"
        Me.HaveCount16.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount16.TabIndex = 143
        Me.HaveCount16.Tag = "16"
        Me.HaveCount16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount16
        '
        Me.NeedCount16.Location = New System.Drawing.Point(128, 384)
        Me.NeedCount16.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount16.Name = "NeedCount16"
        Me.NeedCount16.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount16.TabIndex = 142
        Me.NeedCount16.Tag = "16"
        Me.NeedCount16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name1
        '
        Me.Name1.Location = New System.Drawing.Point(8, 24)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(72, 16)
        Me.Name1.TabIndex = 141
        Me.Name1.Text = "アダマンタイト"
        '
        'HaveCount15
        '
        Me.HaveCount15.Location = New System.Drawing.Point(184, 360)
        Me.HaveCount15.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount15.Name = "HaveCount15"
        Me.HaveCount15.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount15.TabIndex = 139
        Me.HaveCount15.Tag = "15"
        Me.HaveCount15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount15
        '
        Me.NeedCount15.Location = New System.Drawing.Point(128, 360)
        Me.NeedCount15.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount15.Name = "NeedCount15"
        Me.NeedCount15.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount15.TabIndex = 138
        Me.NeedCount15.Tag = "15"
        Me.NeedCount15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name17
        '
        Me.Name17.Location = New System.Drawing.Point(8, 408)
        Me.Name17.Name = "Name17"
        Me.Name17.Size = New System.Drawing.Size(34, 16)
        Me.Name17.TabIndex = 157
        Me.Name17.Text = "ソンズ"
        '
        'BaseMaterial
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(298, 512)
        Me.Controls.Add(Me.Name16)
        Me.Controls.Add(Me.UnitPrice19)
        Me.Controls.Add(Me.HaveCount19)
        Me.Controls.Add(Me.NeedCount19)
        Me.Controls.Add(Me.Name17)
        Me.Controls.Add(Me.UnitPrice20)
        Me.Controls.Add(Me.HaveCount20)
        Me.Controls.Add(Me.NeedCount20)
        Me.Controls.Add(Me.Name18)
        Me.Controls.Add(Me.Name19)
        Me.Controls.Add(Me.UnitPrice18)
        Me.Controls.Add(Me.UnitPrice17)
        Me.Controls.Add(Me.UnitPrice16)
        Me.Controls.Add(Me.UnitPrice15)
        Me.Controls.Add(Me.HaveCount18)
        Me.Controls.Add(Me.NeedCount18)
        Me.Controls.Add(Me.HaveCount17)
        Me.Controls.Add(Me.NeedCount17)
        Me.Controls.Add(Me.Name20)
        Me.Controls.Add(Me.HaveCount16)
        Me.Controls.Add(Me.NeedCount16)
        Me.Controls.Add(Me.Name1)
        Me.Controls.Add(Me.HaveCount15)
        Me.Controls.Add(Me.NeedCount15)
        Me.Controls.Add(Me.Name9)
        Me.Controls.Add(Me.UnitPrice13)
        Me.Controls.Add(Me.HaveCount13)
        Me.Controls.Add(Me.NeedCount13)
        Me.Controls.Add(Me.Name10)
        Me.Controls.Add(Me.UnitPrice14)
        Me.Controls.Add(Me.HaveCount14)
        Me.Controls.Add(Me.NeedCount14)
        Me.Controls.Add(Me.Name11)
        Me.Controls.Add(Me.Name12)
        Me.Controls.Add(Me.UnitPrice12)
        Me.Controls.Add(Me.UnitPrice11)
        Me.Controls.Add(Me.UnitPrice10)
        Me.Controls.Add(Me.UnitPrice9)
        Me.Controls.Add(Me.UnitPrice8)
        Me.Controls.Add(Me.HaveCount12)
        Me.Controls.Add(Me.NeedCount12)
        Me.Controls.Add(Me.HaveCount11)
        Me.Controls.Add(Me.NeedCount11)
        Me.Controls.Add(Me.Name13)
        Me.Controls.Add(Me.HaveCount10)
        Me.Controls.Add(Me.NeedCount10)
        Me.Controls.Add(Me.Name14)
        Me.Controls.Add(Me.HaveCount9)
        Me.Controls.Add(Me.NeedCount9)
        Me.Controls.Add(Me.Name15)
        Me.Controls.Add(Me.HaveCount8)
        Me.Controls.Add(Me.NeedCount8)
        Me.Controls.Add(Me.Name8)
        Me.Controls.Add(Me.UnitPrice6)
        Me.Controls.Add(Me.HaveCount6)
        Me.Controls.Add(Me.NeedCount6)
        Me.Controls.Add(Me.Name7)
        Me.Controls.Add(Me.UnitPrice7)
        Me.Controls.Add(Me.HaveCount7)
        Me.Controls.Add(Me.NeedCount7)
        Me.Controls.Add(Me.Name6)
        Me.Controls.Add(Me.Name5)
        Me.Controls.Add(Me.UnitPrice5)
        Me.Controls.Add(Me.UnitPrice4)
        Me.Controls.Add(Me.UnitPrice3)
        Me.Controls.Add(Me.UnitPrice2)
        Me.Controls.Add(Me.UnitPrice1)
        Me.Controls.Add(Me.HaveCount5)
        Me.Controls.Add(Me.NeedCount5)
        Me.Controls.Add(Me.HaveCount4)
        Me.Controls.Add(Me.NeedCount4)
        Me.Controls.Add(Me.Name4)
        Me.Controls.Add(Me.HaveCount3)
        Me.Controls.Add(Me.NeedCount3)
        Me.Controls.Add(Me.Name3)
        Me.Controls.Add(Me.HaveCount2)
        Me.Controls.Add(Me.NeedCount2)
        Me.Controls.Add(Me.Name2)
        Me.Controls.Add(Me.HaveCount1)
        Me.Controls.Add(Me.NeedCount1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BaseMaterial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "基本材料"
        CType(Me.HaveCount5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
