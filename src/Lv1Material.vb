' A form holding five Lv1 material rows, each with need-count, have-count and unit-price text
' boxes. Any edit pushes the values to MainWindow through setInputValues and then Calculate, in
' that order. A unit-price box that holds non-numeric text is refilled from lngUnitPrice entries
' 21 to 25. Closing is cancelled, and the form's visibility is left to MainWindow.
Imports System.ComponentModel

Public Class Lv1Material
    Inherits System.Windows.Forms.Form

    '--- 価格を元に判断 Lv1の場合、lngUnitPrice(21)～(25)号 ---
    Private Sub checkUnitPriceValue(ByVal id As Integer)
        '単価基礎値
        Dim offset As Integer = 20

        Select Case id
            ' Row id plus offset 20 picks the entry, so id 1 reads lngUnitPrice(21) and id 5 reads
            ' lngUnitPrice(25). Any other id matches no case and changes nothing. Assigning Text
            ' raises TextChanged, which runs UnitPrice_ValueChanged again.
            Case 1 : If Not IsNumeric(UnitPrice1.Text) Then UnitPrice1.Text = lngUnitPrice(offset + id)
            Case 2 : If Not IsNumeric(UnitPrice2.Text) Then UnitPrice2.Text = lngUnitPrice(offset + id)
            Case 3 : If Not IsNumeric(UnitPrice3.Text) Then UnitPrice3.Text = lngUnitPrice(offset + id)
            Case 4 : If Not IsNumeric(UnitPrice4.Text) Then UnitPrice4.Text = lngUnitPrice(offset + id)
            Case 5 : If Not IsNumeric(UnitPrice5.Text) Then UnitPrice5.Text = lngUnitPrice(offset + id)
        End Select
    End Sub

    Private Sub NeedCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeedCount1.TextChanged, NeedCount2.TextChanged, NeedCount3.TextChanged, NeedCount4.TextChanged, NeedCount5.TextChanged
        '--- 再計算を実行 ---
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub HaveCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HaveCount1.TextChanged, HaveCount2.TextChanged, HaveCount3.TextChanged, HaveCount4.TextChanged, HaveCount5.TextChanged
        '--- 再計算を実行 ---
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub UnitPrice_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitPrice1.TextChanged, UnitPrice2.TextChanged, UnitPrice3.TextChanged, UnitPrice4.TextChanged, UnitPrice5.TextChanged
        Dim i As Integer

        '--- 数値でなければ自動的に値を補完 ---
        For i = 1 To LV1COUNT
            ' Every row is checked, not just the sender, so one edit repairs all five boxes.
            checkUnitPriceValue(i)
        Next

        '--- 再計算を実行 ---
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub Lv1Material_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling keeps the form instance alive so it can be reopened.
        e.Cancel = True
        MainWindow.toggleTargetWindowVisible(2)
    End Sub

End Class
