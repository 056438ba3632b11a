''' <summary>
''' Form holding seven rows of need-count, have-count and unit-price text boxes for the Lv2
''' materials. Any edit copies the inputs into MainWindow with setInputValues and then recalculates.
''' A price edit first restores any non-numeric price box from lngUnitPrice. Closing the form is
''' cancelled and passed to MainWindow instead.
''' </summary>
Public Class Lv2Material

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム Designer で必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub checkUnitPriceValue(ByVal id As Integer)
        Dim offset As Integer = 25
        ' Ids 1 to 7 map to the UnitPrice1 to UnitPrice7 boxes. A non-numeric box is refilled from
        ' lngUnitPrice(25 + id), so id 3 reads index 28. Any other id does nothing.
        Select Case id
            Case 1
                If Not IsNumeric(UnitPrice1.Text) Then UnitPrice1.Text = lngUnitPrice(offset + id)
            Case 2
                If Not IsNumeric(UnitPrice2.Text) Then UnitPrice2.Text = lngUnitPrice(offset + id)
            Case 3
                If Not IsNumeric(UnitPrice3.Text) Then UnitPrice3.Text = lngUnitPrice(offset + id)
            Case 4
                If Not IsNumeric(UnitPrice4.Text) Then UnitPrice4.Text = lngUnitPrice(offset + id)
            Case 5
                If Not IsNumeric(UnitPrice5.Text) Then UnitPrice5.Text = lngUnitPrice(offset + id)
            Case 6
                If Not IsNumeric(UnitPrice6.Text) Then UnitPrice6.Text = lngUnitPrice(offset + id)
            Case 7
                If Not IsNumeric(UnitPrice7.Text) Then UnitPrice7.Text = lngUnitPrice(offset + id)
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' setInputValues runs before Calculate so the calculation sees the value just typed.
    ''' </summary>
    Private Sub NeedCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeedCount1.TextChanged, NeedCount2.TextChanged, NeedCount3.TextChanged, NeedCount4.TextChanged, NeedCount5.TextChanged, NeedCount6.TextChanged, NeedCount7.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub
    Private Sub HaveCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HaveCount1.TextChanged, HaveCount2.TextChanged, HaveCount3.TextChanged, HaveCount4.TextChanged, HaveCount5.TextChanged, HaveCount6.TextChanged, HaveCount7.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub
    Private Sub UnitPrice_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitPrice7.TextChanged, UnitPrice6.TextChanged, UnitPrice5.TextChanged, UnitPrice4.TextChanged, UnitPrice3.TextChanged, UnitPrice2.TextChanged, UnitPrice1.TextChanged

        Dim i As Integer
        ' All price boxes are checked, not only the sender. Restoring a box's Text raises
        ' TextChanged again and re-enters this handler.
        For i = 1 To LV2COUNT
            checkUnitPriceValue(i)
        Next i

        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub Lv2Material_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling keeps this form instance alive, and its visibility is toggled through
        ' MainWindow.
        e.Cancel = True
        MainWindow.toggleTargetWindowVisible(3)
    End Sub
End Class
