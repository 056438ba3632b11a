<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OtherMaterial
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Name1 As System.Windows.Forms.Label
    Friend WithEvents Name2 As System.Windows.Forms.Label
    Friend WithEvents NeedCount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HaveCount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice1 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice2 As System.Windows.Forms.TextBox
    Friend WithEvents Name4 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice4 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice5 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name5 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice6 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name6 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice7 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name7 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice9 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name9 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice10 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name11 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice12 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice11 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name10 As System.Windows.Forms.Label
    Friend WithEvents Name12 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice3 As System.Windows.Forms.TextBox
    Friend WithEvents Name3 As System.Windows.Forms.Label
    Friend WithEvents HaveCount3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitPrice8 As System.Windows.Forms.TextBox
    Friend WithEvents Name8 As System.Windows.Forms.Label
    Friend WithEvents HaveCount8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount8 As System.Windows.Forms.NumericUpDown

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.NeedCount1 = New System.Windows.Forms.NumericUpDown
        Me.HaveCount1 = New System.Windows.Forms.NumericUpDown
        Me.UnitPrice1 = New System.Windows.Forms.TextBox
        Me.Name1 = New System.Windows.Forms.Label
        Me.Name2 = New System.Windows.Forms.Label
        Me.UnitPrice2 = New System.Windows.Forms.TextBox
        Me.HaveCount2 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount2 = New System.Windows.Forms.NumericUpDown
        Me.Name4 = New System.Windows.Forms.Label
        Me.UnitPrice4 = New System.Windows.Forms.TextBox
        Me.HaveCount4 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount4 = New System.Windows.Forms.NumericUpDown
        Me.UnitPrice5 = New System.Windows.Forms.TextBox
        Me.HaveCount5 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount5 = New System.Windows.Forms.NumericUpDown
        Me.Name5 = New System.Windows.Forms.Label
        Me.UnitPrice6 = New System.Windows.Forms.TextBox
        Me.HaveCount6 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount6 = New System.Windows.Forms.NumericUpDown
        Me.Name6 = New System.Windows.Forms.Label
        Me.UnitPrice7 = New System.Windows.Forms.TextBox
        Me.HaveCount7 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount7 = New System.Windows.Forms.NumericUpDown
        Me.Name7 = New System.Windows.Forms.Label
        Me.UnitPrice9 = New System.Windows.Forms.TextBox
        Me.HaveCount9 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount9 = New System.Windows.Forms.NumericUpDown
        Me.Name9 = New System.Windows.Forms.Label
        Me.UnitPrice10 = New System.Windows.Forms.TextBox
        Me.HaveCount10 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount10 = New System.Windows.Forms.NumericUpDown
        Me.Name11 = New System.Windows.Forms.Label
        Me.UnitPrice12 = New System.Windows.Forms.TextBox
        Me.HaveCount12 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount12 = New System.Windows.Forms.NumericUpDown
        Me.UnitPrice11 = New System.Windows.Forms.TextBox
        Me.HaveCount11 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount11 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Name10 = New System.Windows.Forms.Label
        Me.Name12 = New System.Windows.Forms.Label
        Me.UnitPrice3 = New System.Windows.Forms.TextBox
        Me.Name3 = New System.Windows.Forms.Label
        Me.HaveCount3 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount3 = New System.Windows.Forms.NumericUpDown
        Me.UnitPrice8 = New System.Windows.Forms.TextBox
        Me.Name8 = New System.Windows.Forms.Label
        Me.HaveCount8 = New System.Windows.Forms.NumericUpDown
        Me.NeedCount8 = New System.Windows.Forms.NumericUpDown
        CType(Me.NeedCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NeedCount1
        '
        Me.NeedCount1.Location = New System.Drawing.Point(128, 24)
        Me.NeedCount1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount1.Name = "NeedCount1"
        Me.NeedCount1.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount1.TabIndex = 0
        Me.NeedCount1.Tag = "1"
        Me.NeedCount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount1
        '
        Me.HaveCount1.Location = New System.Drawing.Point(184, 24)
        Me.HaveCount1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount1.Name = "HaveCount1"
        Me.HaveCount1.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount1.TabIndex = 1
        Me.HaveCount1.Tag = "1"
        Me.HaveCount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice1
        '
        Me.UnitPrice1.Location = New System.Drawing.Point(240, 24)
        Me.UnitPrice1.Name = "UnitPrice1"
        Me.UnitPrice1.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice1.TabIndex = 2
        Me.UnitPrice1.Tag = "1"
        Me.UnitPrice1.Text = "0"
        Me.UnitPrice1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name1
        '
        Me.Name1.Location = New System.Drawing.Point(8, 24)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(48, 16)
        Me.Name1.TabIndex = 3
        Me.Name1.Text = "製作図"
        '
        'Name2
        '
        Me.Name2.Location = New System.Drawing.Point(8, 48)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(24, 16)
        Me.Name2.TabIndex = 7
        Me.Name2.Text = "コア"
        '
        'UnitPrice2
        '
        Me.UnitPrice2.Location = New System.Drawing.Point(240, 48)
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice2.TabIndex = 6
        Me.UnitPrice2.Tag = "2"
        Me.UnitPrice2.Text = "0"
        Me.UnitPrice2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount2
        '
        Me.HaveCount2.Location = New System.Drawing.Point(184, 48)
        Me.HaveCount2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount2.Name = "HaveCount2"
        Me.HaveCount2.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount2.TabIndex = 5
        Me.HaveCount2.Tag = "2"
        Me.HaveCount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount2
        '
        Me.NeedCount2.Location = New System.Drawing.Point(128, 48)
        Me.NeedCount2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount2.Name = "NeedCount2"
        Me.NeedCount2.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount2.TabIndex = 4
        Me.NeedCount2.Tag = "2"
        Me.NeedCount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name4
        '
        Me.Name4.Location = New System.Drawing.Point(8, 96)
        Me.Name4.Name = "Name4"
        Me.Name4.Size = New System.Drawing.Size(120, 16)
        Me.Name4.TabIndex = 11
        Me.Name4.Text = "ジェムストーンAグレード"
        '
        'UnitPrice4
        '
        Me.UnitPrice4.Location = New System.Drawing.Point(240, 96)
        Me.UnitPrice4.Name = "UnitPrice4"
        Me.UnitPrice4.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice4.TabIndex = 10
        Me.UnitPrice4.Tag = "3"
        Me.UnitPrice4.Text = "0"
        Me.UnitPrice4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount4
        '
        Me.HaveCount4.Location = New System.Drawing.Point(184, 96)
        Me.HaveCount4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount4.Name = "HaveCount4"
        Me.HaveCount4.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount4.TabIndex = 9
        Me.HaveCount4.Tag = "3"
        Me.HaveCount4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount4
        '
        Me.NeedCount4.Location = New System.Drawing.Point(128, 96)
        Me.NeedCount4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount4.Name = "NeedCount4"
        Me.NeedCount4.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount4.TabIndex = 8
        Me.NeedCount4.Tag = "3"
        Me.NeedCount4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice5
        '
        Me.UnitPrice5.Location = New System.Drawing.Point(240, 120)
        Me.UnitPrice5.Name = "UnitPrice5"
        Me.UnitPrice5.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice5.TabIndex = 14
        Me.UnitPrice5.Tag = "4"
        Me.UnitPrice5.Text = "0"
        Me.UnitPrice5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount5
        '
        Me.HaveCount5.Location = New System.Drawing.Point(184, 120)
        Me.HaveCount5.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount5.Name = "HaveCount5"
        Me.HaveCount5.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount5.TabIndex = 13
        Me.HaveCount5.Tag = "4"
        Me.HaveCount5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount5
        '
        Me.NeedCount5.Location = New System.Drawing.Point(128, 120)
        Me.NeedCount5.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount5.Name = "NeedCount5"
        Me.NeedCount5.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount5.TabIndex = 12
        Me.NeedCount5.Tag = "4"
        Me.NeedCount5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name5
        '
        Me.Name5.Location = New System.Drawing.Point(8, 120)
        Me.Name5.Name = "Name5"
        Me.Name5.Size = New System.Drawing.Size(120, 16)
        Me.Name5.TabIndex = 19
        Me.Name5.Text = "ジェムストーンBグレード"
        '
        'UnitPrice6
        '
        Me.UnitPrice6.Location = New System.Drawing.Point(240, 144)
        Me.UnitPrice6.Name = "UnitPrice6"
        Me.UnitPrice6.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice6.TabIndex = 18
        Me.UnitPrice6.Tag = "5"
        Me.UnitPrice6.Text = "0"
        Me.UnitPrice6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount6
        '
        Me.HaveCount6.Location = New System.Drawing.Point(184, 144)
        Me.HaveCount6.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount6.Name = "HaveCount6"
        Me.HaveCount6.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount6.TabIndex = 17
        Me.HaveCount6.Tag = "5"
        Me.HaveCount6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount6
        '
        Me.NeedCount6.Location = New System.Drawing.Point(128, 144)
        Me.NeedCount6.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount6.Name = "NeedCount6"
        Me.NeedCount6.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount6.TabIndex = 16
        Me.NeedCount6.Tag = "5"
        Me.NeedCount6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name6
        '
        Me.Name6.Location = New System.Drawing.Point(8, 144)
        Me.Name6.Name = "Name6"
        Me.Name6.Size = New System.Drawing.Size(120, 16)
        Me.Name6.TabIndex = 23
        Me.Name6.Text = "ジェムストーンCグレード"
        '
        'UnitPrice7
        '
        Me.UnitPrice7.Location = New System.Drawing.Point(240, 168)
        Me.UnitPrice7.Name = "UnitPrice7"
        Me.UnitPrice7.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice7.TabIndex = 22
        Me.UnitPrice7.Tag = "6"
        Me.UnitPrice7.Text = "0"
        Me.UnitPrice7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount7
        '
        Me.HaveCount7.Location = New System.Drawing.Point(184, 168)
        Me.HaveCount7.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount7.Name = "HaveCount7"
        Me.HaveCount7.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount7.TabIndex = 21
        Me.HaveCount7.Tag = "6"
        Me.HaveCount7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount7
        '
        Me.NeedCount7.Location = New System.Drawing.Point(128, 168)
        Me.NeedCount7.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount7.Name = "NeedCount7"
        Me.NeedCount7.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount7.TabIndex = 20
        Me.NeedCount7.Tag = "6"
        Me.NeedCount7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name7
        '
        Me.Name7.Location = New System.Drawing.Point(8, 168)
        Me.Name7.Name = "Name7"
        Me.Name7.Size = New System.Drawing.Size(120, 16)
        Me.Name7.TabIndex = 27
        Me.Name7.Text = "ジェムストーンDグレード"
        '
        'UnitPrice9
        '
        Me.UnitPrice9.Location = New System.Drawing.Point(240, 216)
        Me.UnitPrice9.Name = "UnitPrice9"
        Me.UnitPrice9.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice9.TabIndex = 26
        Me.UnitPrice9.Tag = "7"
        Me.UnitPrice9.Text = "0"
        Me.UnitPrice9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount9
        '
        Me.HaveCount9.Location = New System.Drawing.Point(184, 216)
        Me.HaveCount9.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount9.Name = "HaveCount9"
        Me.HaveCount9.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount9.TabIndex = 25
        Me.HaveCount9.Tag = "7"
        Me.HaveCount9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount9
        '
        Me.NeedCount9.Location = New System.Drawing.Point(128, 216)
        Me.NeedCount9.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount9.Name = "NeedCount9"
        Me.NeedCount9.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount9.TabIndex = 24
        Me.NeedCount9.Tag = "7"
        Me.NeedCount9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name9
        '
        Me.Name9.Location = New System.Drawing.Point(8, 216)
        Me.Name9.Name = "Name9"
        Me.Name9.Size = New System.Drawing.Size(96, 16)
        Me.Name9.TabIndex = 31
        Me.Name9.Text = "クリスタルAグレード"
        '
        'UnitPrice10
        '
        Me.UnitPrice10.Location = New System.Drawing.Point(240, 240)
        Me.UnitPrice10.Name = "UnitPrice10"
        Me.UnitPrice10.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice10.TabIndex = 30
        Me.UnitPrice10.Tag = "8"
        Me.UnitPrice10.Text = "0"
        Me.UnitPrice10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount10
        '
        Me.HaveCount10.Location = New System.Drawing.Point(184, 240)
        Me.HaveCount10.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount10.Name = "HaveCount10"
        Me.HaveCount10.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount10.TabIndex = 29
        Me.HaveCount10.Tag = "8"
        Me.HaveCount10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount10
        '
        Me.NeedCount10.Location = New System.Drawing.Point(128, 240)
        Me.NeedCount10.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount10.Name = "NeedCount10"
        Me.NeedCount10.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount10.TabIndex = 28
        Me.NeedCount10.Tag = "8"
        Me.NeedCount10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name11
        '
        Me.Name11.Location = New System.Drawing.Point(8, 264)
        Me.Name11.Name = "Name11"
        Me.Name11.Size = New System.Drawing.Size(96, 16)
        Me.Name11.TabIndex = 38
        Me.Name11.Text = "クリスタルCグレード"
        '
        'UnitPrice12
        '
        Me.UnitPrice12.Location = New System.Drawing.Point(240, 288)
        Me.UnitPrice12.Name = "UnitPrice12"
        Me.UnitPrice12.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice12.TabIndex = 37
        Me.UnitPrice12.Tag = "10"
        Me.UnitPrice12.Text = "0"
        Me.UnitPrice12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount12
        '
        Me.HaveCount12.Location = New System.Drawing.Point(184, 288)
        Me.HaveCount12.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount12.Name = "HaveCount12"
        Me.HaveCount12.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount12.TabIndex = 36
        Me.HaveCount12.Tag = "10"
        Me.HaveCount12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount12
        '
        Me.NeedCount12.Location = New System.Drawing.Point(128, 288)
        Me.NeedCount12.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount12.Name = "NeedCount12"
        Me.NeedCount12.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount12.TabIndex = 35
        Me.NeedCount12.Tag = "10"
        Me.NeedCount12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice11
        '
        Me.UnitPrice11.Location = New System.Drawing.Point(240, 264)
        Me.UnitPrice11.Name = "UnitPrice11"
        Me.UnitPrice11.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice11.TabIndex = 34
        Me.UnitPrice11.Tag = "9"
        Me.UnitPrice11.Text = "0"
        Me.UnitPrice11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount11
        '
        Me.HaveCount11.Location = New System.Drawing.Point(184, 264)
        Me.HaveCount11.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount11.Name = "HaveCount11"
        Me.HaveCount11.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount11.TabIndex = 33
        Me.HaveCount11.Tag = "9"
        Me.HaveCount11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount11
        '
        Me.NeedCount11.Location = New System.Drawing.Point(128, 264)
        Me.NeedCount11.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount11.Name = "NeedCount11"
        Me.NeedCount11.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount11.TabIndex = 32
        Me.NeedCount11.Tag = "9"
        Me.NeedCount11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 16)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "素材名　　　　　　　　　　必要数 　　所持数 　　単価"
        '
        'Name10
        '
        Me.Name10.Location = New System.Drawing.Point(8, 240)
        Me.Name10.Name = "Name10"
        Me.Name10.Size = New System.Drawing.Size(96, 16)
        Me.Name10.TabIndex = 40
        Me.Name10.Text = "クリスタルBグレード"
        '
        'Name12
        '
        Me.Name12.Location = New System.Drawing.Point(8, 288)
        Me.Name12.Name = "Name12"
        Me.Name12.Size = New System.Drawing.Size(96, 16)
        Me.Name12.TabIndex = 41
        Me.Name12.Text = "クリスタルDグレード"
        '
        'UnitPrice3
        '
        Me.UnitPrice3.Location = New System.Drawing.Point(241, 72)
        Me.UnitPrice3.Name = "UnitPrice3"
        Me.UnitPrice3.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice3.TabIndex = 44
        Me.UnitPrice3.Tag = "3"
        Me.UnitPrice3.Text = "0"
        Me.UnitPrice3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name3
        '
        Me.Name3.Location = New System.Drawing.Point(9, 72)
        Me.Name3.Name = "Name3"
        Me.Name3.Size = New System.Drawing.Size(120, 16)
        Me.Name3.TabIndex = 45
        Me.Name3.Text = "ジェムストーンSグレード"
        '
        'HaveCount3
        '
        Me.HaveCount3.Location = New System.Drawing.Point(185, 72)
        Me.HaveCount3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount3.Name = "HaveCount3"
        Me.HaveCount3.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount3.TabIndex = 43
        Me.HaveCount3.Tag = "3"
        Me.HaveCount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount3
        '
        Me.NeedCount3.Location = New System.Drawing.Point(129, 72)
        Me.NeedCount3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount3.Name = "NeedCount3"
        Me.NeedCount3.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount3.TabIndex = 42
        Me.NeedCount3.Tag = "3"
        Me.NeedCount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice8
        '
        Me.UnitPrice8.Location = New System.Drawing.Point(241, 192)
        Me.UnitPrice8.Name = "UnitPrice8"
        Me.UnitPrice8.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice8.TabIndex = 48
        Me.UnitPrice8.Tag = "7"
        Me.UnitPrice8.Text = "0"
        Me.UnitPrice8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name8
        '
        Me.Name8.Location = New System.Drawing.Point(9, 192)
        Me.Name8.Name = "Name8"
        Me.Name8.Size = New System.Drawing.Size(96, 16)
        Me.Name8.TabIndex = 49
        Me.Name8.Text = "クリスタルSグレード"
        '
        'HaveCount8
        '
        Me.HaveCount8.Location = New System.Drawing.Point(185, 192)
        Me.HaveCount8.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount8.Name = "HaveCount8"
        Me.HaveCount8.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount8.TabIndex = 47
        Me.HaveCount8.Tag = "7"
        Me.HaveCount8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount8
        '
        Me.NeedCount8.Location = New System.Drawing.Point(129, 192)
        Me.NeedCount8.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount8.Name = "NeedCount8"
        Me.NeedCount8.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount8.TabIndex = 46
        Me.NeedCount8.Tag = "7"
        Me.NeedCount8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OtherMaterial
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(298, 312)
        Me.Controls.Add(Me.UnitPrice8)
        Me.Controls.Add(Me.Name8)
        Me.Controls.Add(Me.HaveCount8)
        Me.Controls.Add(Me.NeedCount8)
        Me.Controls.Add(Me.UnitPrice3)
        Me.Controls.Add(Me.Name3)
        Me.Controls.Add(Me.HaveCount3)
        Me.Controls.Add(Me.NeedCount3)
        Me.Controls.Add(Me.Name12)
        Me.Controls.Add(Me.Name10)
        Me.Controls.Add(Me.Name11)
        Me.Controls.Add(Me.UnitPrice12)
        Me.Controls.Add(Me.UnitPrice11)
        Me.Controls.Add(Me.UnitPrice10)
        Me.Controls.Add(Me.UnitPrice9)
        Me.Controls.Add(Me.UnitPrice7)
        Me.Controls.Add(Me.UnitPrice6)
        Me.Controls.Add(Me.UnitPrice5)
        Me.Controls.Add(Me.UnitPrice4)
        Me.Controls.Add(Me.UnitPrice2)
        Me.Controls.Add(Me.UnitPrice1)
        Me.Controls.Add(Me.HaveCount12)
        Me.Controls.Add(Me.NeedCount12)
        Me.Controls.Add(Me.HaveCount11)
        Me.Controls.Add(Me.NeedCount11)
        Me.Controls.Add(Me.Name9)
        Me.Controls.Add(Me.HaveCount10)
        Me.Controls.Add(Me.NeedCount10)
        Me.Controls.Add(Me.Name7)
        Me.Controls.Add(Me.HaveCount9)
        Me.Controls.Add(Me.NeedCount9)
        Me.Controls.Add(Me.Name6)
        Me.Controls.Add(Me.HaveCount7)
        Me.Controls.Add(Me.NeedCount7)
        Me.Controls.Add(Me.Name5)
        Me.Controls.Add(Me.HaveCount6)
        Me.Controls.Add(Me.NeedCount6)
        Me.Controls.Add(Me.HaveCount5)
        Me.Controls.Add(Me.NeedCount5)
        Me.Controls.Add(Me.Name4)
        Me.Controls.Add(Me.HaveCount4)
        Me.Controls.Add(Me.NeedCount4)
        Me.Controls.Add(Me.Name2)
        Me.Controls.Add(Me.HaveCount2)
        Me.Controls.Add(Me.NeedCount2)
        Me.Controls.Add(Me.Name1)
        Me.Controls.Add(Me.HaveCount1)
        Me.Controls.Add(Me.NeedCount1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OtherMaterial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "図、コア、ジェム、クリスタル"
        CType(Me.NeedCount1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
