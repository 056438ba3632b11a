''' <summary>
''' Form with four rows of need, have and unit-price text boxes. Every edit hands the values to
''' MainWindow through setInputValues and then Calculate, in that order. A unit price that is not
''' numeric is first reset from lngUnitPrice, and closing the form only hides it.
''' </summary>
Public Class Lv6Material

    Private Sub checkUnitPriceValue(ByVal id As Integer)
        ' The offset maps a row id to its lngUnitPrice slot, so row 1 reads index 42 and row 4
        ' reads index 45.
        Dim offset As Integer = 41

        Select Case id
            Case 1
                If Not IsNumeric(UnitPrice1.Text) Then
                    ' Writing Text fires UnitPrice_ValueChanged again, but that nested pass finds
                    ' numeric text and stops.
                    UnitPrice1.Text = lngUnitPrice(offset + id)
                End If
            Case 2
                If Not IsNumeric(UnitPrice2.Text) Then
                    UnitPrice2.Text = lngUnitPrice(offset + id)
                End If
            Case 3
                If Not IsNumeric(UnitPrice3.Text) Then
                    UnitPrice3.Text = lngUnitPrice(offset + id)
                End If
            Case 4
                If Not IsNumeric(UnitPrice4.Text) Then
                    UnitPrice4.Text = lngUnitPrice(offset + id)
                End If
        End Select
    End Sub
    Private Sub NeedCount_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeedCount4.TextChanged, NeedCount3.TextChanged, NeedCount2.TextChanged, NeedCount1.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub HaveCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HaveCount1.TextChanged, HaveCount2.TextChanged, HaveCount3.TextChanged, HaveCount4.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub UnitPrice_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitPrice1.TextChanged, UnitPrice2.TextChanged, UnitPrice3.TextChanged, UnitPrice4.TextChanged
        Dim i As Integer

        ' Every row is checked, not just the sender, and ids past 4 fall through the Select
        ' unchanged.
        For i = 1 To LV6COUNT
            checkUnitPriceValue(i)
        Next

        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub Lv6Material_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling keeps the form instance alive so MainWindow can show it again.
        e.Cancel = True
        MainWindow.toggleTargetWindowVisible(5)
    End Sub

End Class
