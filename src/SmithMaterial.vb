''' <summary>
''' Form with four rows of need-count, have-count and unit-price text boxes, where any edit makes
''' MainWindow read the inputs and recalculate. Unit-price edits first restore non-numeric entries
''' from lngUnitPrice. Closing is cancelled and passed to MainWindow's visibility toggle, so the
''' form is not disposed.
''' </summary>
Public Class SmithMaterial
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

    ''' <summary>
    ''' Replaces non-numeric text in row id with lngUnitPrice(45 + id); for example, id 2 reads
    ''' lngUnitPrice(47). Ids other than 1 to 4 change nothing.
    ''' </summary>
    Private Sub checkUnitPriceValue(ByVal id As Integer)
        Const offset As Integer = 45

        Select Case id
            Case 1
                If Not IsNumeric(Me.UnitPrice1.Text) Then
                    Me.UnitPrice1.Text = lngUnitPrice(offset + id)
                End If
            Case 2
                If Not IsNumeric(Me.UnitPrice2.Text) Then
                    Me.UnitPrice2.Text = lngUnitPrice(offset + id)
                End If
            Case 3
                If Not IsNumeric(Me.UnitPrice3.Text) Then
                    Me.UnitPrice3.Text = lngUnitPrice(offset + id)
                End If
            Case 4
                If Not IsNumeric(Me.UnitPrice4.Text) Then
                    Me.UnitPrice4.Text = lngUnitPrice(offset + id)
                End If
        End Select
    End Sub

    Private Sub NeedCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeedCount1.TextChanged, NeedCount2.TextChanged, NeedCount3.TextChanged, NeedCount4.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub HaveCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HaveCount1.TextChanged, HaveCount2.TextChanged, HaveCount3.TextChanged, HaveCount4.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub UnitPrice_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitPrice1.TextChanged, UnitPrice2.TextChanged, UnitPrice3.TextChanged, UnitPrice4.TextChanged
        Dim id As Integer

        ' All rows are checked rather than just the sender, because one handler serves all four
        ' boxes.
        For id = 1 To SMITHCOUNT
            Call checkUnitPriceValue(id)
        Next

        ' This runs after the repair so that setInputValues sees numeric prices.
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub SmithMaterial_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling keeps the form alive, and toggle 6 hides or shows it instead.
        e.Cancel = True
        Call MainWindow.toggleTargetWindowVisible(6)
    End Sub
End Class
