<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SmithMaterial
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Name1 As System.Windows.Forms.Label
    Friend WithEvents UnitPrice4 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice3 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice2 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPrice1 As System.Windows.Forms.TextBox
    Friend WithEvents HaveCount4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name4 As System.Windows.Forms.Label
    Friend WithEvents HaveCount3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name3 As System.Windows.Forms.Label
    Friend WithEvents HaveCount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Name2 As System.Windows.Forms.Label
    Friend WithEvents HaveCount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NeedCount1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label

    '必要な設定、コントロール、メソッド。
    Private components As System.ComponentModel.IContainer

    'メモ:  次のプロシージャは Windows フォーム デザイナで必要です。
    '        フォーム デザイナを使用して変更してください。  
    'コード エディタを使わないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Name1 = New System.Windows.Forms.Label()
        Me.UnitPrice4 = New System.Windows.Forms.TextBox()
        Me.UnitPrice3 = New System.Windows.Forms.TextBox()
        Me.UnitPrice2 = New System.Windows.Forms.TextBox()
        Me.UnitPrice1 = New System.Windows.Forms.TextBox()
        Me.HaveCount4 = New System.Windows.Forms.NumericUpDown()
        Me.NeedCount4 = New System.Windows.Forms.NumericUpDown()
        Me.Name4 = New System.Windows.Forms.Label()
        Me.HaveCount3 = New System.Windows.Forms.NumericUpDown()
        Me.NeedCount3 = New System.Windows.Forms.NumericUpDown()
        Me.Name3 = New System.Windows.Forms.Label()
        Me.HaveCount2 = New System.Windows.Forms.NumericUpDown()
        Me.NeedCount2 = New System.Windows.Forms.NumericUpDown()
        Me.Name2 = New System.Windows.Forms.Label()
        Me.HaveCount1 = New System.Windows.Forms.NumericUpDown()
        Me.NeedCount1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.HaveCount4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HaveCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeedCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Name1
        '
        Me.Name1.Location = New System.Drawing.Point(8, 24)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(80, 16)
        Me.Name1.TabIndex = 162
        Me.Name1.Text = "レオニンの鋳型"
        '
        'UnitPrice4
        '
        Me.UnitPrice4.Location = New System.Drawing.Point(240, 96)
        Me.UnitPrice4.Name = "UnitPrice4"
        Me.UnitPrice4.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice4.TabIndex = 156
        Me.UnitPrice4.Tag = "4"
        Me.UnitPrice4.Text = "0"
        Me.UnitPrice4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice3
        '
        Me.UnitPrice3.Location = New System.Drawing.Point(240, 72)
        Me.UnitPrice3.Name = "UnitPrice3"
        Me.UnitPrice3.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice3.TabIndex = 152
        Me.UnitPrice3.Tag = "3"
        Me.UnitPrice3.Text = "0"
        Me.UnitPrice3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice2
        '
        Me.UnitPrice2.Location = New System.Drawing.Point(240, 48)
        Me.UnitPrice2.Name = "UnitPrice2"
        Me.UnitPrice2.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice2.TabIndex = 148
        Me.UnitPrice2.Tag = "2"
        Me.UnitPrice2.Text = "0"
        Me.UnitPrice2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitPrice1
        '
        Me.UnitPrice1.Location = New System.Drawing.Point(240, 24)
        Me.UnitPrice1.Name = "UnitPrice1"
        Me.UnitPrice1.Size = New System.Drawing.Size(48, 19)
        Me.UnitPrice1.TabIndex = 144
        Me.UnitPrice1.Tag = "1"
        Me.UnitPrice1.Text = "0"
        Me.UnitPrice1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HaveCount4
        '
        Me.HaveCount4.Location = New System.Drawing.Point(184, 96)
        Me.HaveCount4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount4.Name = "HaveCount4"
        Me.HaveCount4.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount4.TabIndex = 155
        Me.HaveCount4.Tag = "4"
        Me.HaveCount4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount4
        '
        Me.NeedCount4.Location = New System.Drawing.Point(128, 96)
        Me.NeedCount4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount4.Name = "NeedCount4"
        Me.NeedCount4.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount4.TabIndex = 154
        Me.NeedCount4.Tag = "4"
        Me.NeedCount4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name4
        '
        Me.Name4.Location = New System.Drawing.Point(8, 96)
        Me.Name4.Name = "Name4"
        Me.Name4.Size = New System.Drawing.Size(96, 16)
        Me.Name4.TabIndex = 153
        Me.Name4.Text = "ウォースミスの鋳型"
        '
        'HaveCount3
        '
        Me.HaveCount3.Location = New System.Drawing.Point(184, 72)
        Me.HaveCount3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount3.Name = "HaveCount3"
        Me.HaveCount3.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount3.TabIndex = 151
        Me.HaveCount3.Tag = "3"
        Me.HaveCount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount3
        '
        Me.NeedCount3.Location = New System.Drawing.Point(128, 72)
        Me.NeedCount3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount3.Name = "NeedCount3"
        Me.NeedCount3.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount3.TabIndex = 150
        Me.NeedCount3.Tag = "3"
        Me.NeedCount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name3
        '
        Me.Name3.Location = New System.Drawing.Point(8, 72)
        Me.Name3.Name = "Name3"
        Me.Name3.Size = New System.Drawing.Size(96, 16)
        Me.Name3.TabIndex = 149
        Me.Name3.Text = "ウォースミスの金敷"
        '
        'HaveCount2
        '
        Me.HaveCount2.Location = New System.Drawing.Point(184, 48)
        Me.HaveCount2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount2.Name = "HaveCount2"
        Me.HaveCount2.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount2.TabIndex = 147
        Me.HaveCount2.Tag = "2"
        Me.HaveCount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount2
        '
        Me.NeedCount2.Location = New System.Drawing.Point(128, 48)
        Me.NeedCount2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount2.Name = "NeedCount2"
        Me.NeedCount2.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount2.TabIndex = 146
        Me.NeedCount2.Tag = "2"
        Me.NeedCount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Name2
        '
        Me.Name2.Location = New System.Drawing.Point(8, 48)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(96, 16)
        Me.Name2.TabIndex = 145
        Me.Name2.Text = "アークスミスの金床"
        '
        'HaveCount1
        '
        Me.HaveCount1.Location = New System.Drawing.Point(184, 24)
        Me.HaveCount1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.HaveCount1.Name = "HaveCount1"
        Me.HaveCount1.Size = New System.Drawing.Size(56, 19)
        Me.HaveCount1.TabIndex = 143
        Me.HaveCount1.Tag = "1"
        Me.HaveCount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NeedCount1
        '
        Me.NeedCount1.Location = New System.Drawing.Point(128, 24)
        Me.NeedCount1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NeedCount1.Name = "NeedCount1"
        Me.NeedCount1.Size = New System.Drawing.Size(56, 19)
        Me.NeedCount1.TabIndex = 142
        Me.NeedCount1.Tag = "1"
        Me.NeedCount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 16)
        Me.Label1.TabIndex = 161
        Me.Label1.Text = "素材名　　　　　　　　　　必要数 　　所持数 　　単価"
        '
        'SmithMaterial
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(298, 128)
        Me.Controls.Add(Me.Name1)
        Me.Controls.Add(Me.UnitPrice4)
        Me.Controls.Add(Me.UnitPrice3)
        Me.Controls.Add(Me.UnitPrice2)
        Me.Controls.Add(Me.UnitPrice1)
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
        Me.Name = "SmithMaterial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "鍛冶屋製作素材"
        CType(Me.HaveCount4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HaveCount1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeedCount1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
