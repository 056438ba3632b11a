''' <summary>
''' Holds twelve rows of text boxes for need counts, have counts and unit prices, and hands every
''' edit to MainWindow. Any TextChanged in a row calls MainWindow.setInputValues and then
''' MainWindow.Calculate, in that order, so this form keeps no totals of its own. Unit price edits
''' first pass through checkUnitPriceValue, which puts back a stored price from lngUnitPrice when a
''' box holds non-numeric text. Closing the form is cancelled and turned into a
''' MainWindow.toggleTargetWindowVisible(7) call, so the form is not closed and its entered values
''' stay in place.
''' </summary>
Public Class OtherMaterial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row id maps to lngUnitPrice index offset + id, so rows 1 to 12 read indexes 50 to 61. For
    ''' example, id 3 with non-numeric text is reset to lngUnitPrice(52). Numeric text is left as
    ''' typed, and an id outside 1 to 12 matches no case and does nothing.
    ''' </summary>
    Private Sub checkUnitPriceValue(ByVal id As Integer)
        Dim offset As Integer = 49
        Select Case id
            Case 1
                If Not IsNumeric(UnitPrice1.Text) Then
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
            Case 5
                If Not IsNumeric(UnitPrice5.Text) Then
                    UnitPrice5.Text = lngUnitPrice(offset + id)
                End If
            Case 6
                If Not IsNumeric(UnitPrice6.Text) Then
                    UnitPrice6.Text = lngUnitPrice(offset + id)
                End If
            Case 7
                If Not IsNumeric(UnitPrice7.Text) Then
                    UnitPrice7.Text = lngUnitPrice(offset + id)
                End If
            Case 8
                If Not IsNumeric(UnitPrice8.Text) Then
                    UnitPrice8.Text = lngUnitPrice(offset + id)
                End If
            Case 9
                If Not IsNumeric(UnitPrice9.Text) Then
                    UnitPrice9.Text = lngUnitPrice(offset + id)
                End If
            Case 10
                If Not IsNumeric(UnitPrice10.Text) Then
                    UnitPrice10.Text = lngUnitPrice(offset + id)
                End If
            Case 11
                If Not IsNumeric(UnitPrice11.Text) Then
                    UnitPrice11.Text = lngUnitPrice(offset + id)
                End If
            Case 12
                If Not IsNumeric(UnitPrice12.Text) Then
                    UnitPrice12.Text = lngUnitPrice(offset + id)
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Need count and have count edits share the same two calls. The sender is not used, so an edit
    ''' in any row triggers a full refresh in MainWindow.
    ''' </summary>
    Private Sub NeedCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeedCount1.TextChanged, NeedCount2.TextChanged, NeedCount3.TextChanged, NeedCount4.TextChanged, NeedCount5.TextChanged, NeedCount6.TextChanged, NeedCount7.TextChanged, NeedCount8.TextChanged, NeedCount9.TextChanged, NeedCount10.TextChanged, NeedCount11.TextChanged, NeedCount12.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub HaveCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HaveCount1.TextChanged, HaveCount2.TextChanged, HaveCount3.TextChanged, HaveCount4.TextChanged, HaveCount5.TextChanged, HaveCount6.TextChanged, HaveCount7.TextChanged, HaveCount8.TextChanged, HaveCount9.TextChanged, HaveCount10.TextChanged, HaveCount11.TextChanged, HaveCount12.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    ''' <summary>
    ''' Every box from 1 to OTHERCOUNT is checked, not only the sender. Resetting a box's Text
    ''' raises TextChanged again, which re-enters this handler before the outer loop finishes.
    ''' </summary>
    Private Sub UnitPrice_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitPrice1.TextChanged, UnitPrice2.TextChanged, UnitPrice3.TextChanged, UnitPrice4.TextChanged, UnitPrice5.TextChanged, UnitPrice6.TextChanged, UnitPrice7.TextChanged, UnitPrice8.TextChanged, UnitPrice9.TextChanged, UnitPrice10.TextChanged, UnitPrice11.TextChanged, UnitPrice12.TextChanged
        Dim i As Integer
        For i = 1 To OTHERCOUNT
            checkUnitPriceValue(i)
        Next i

        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub


    ''' <summary>
    ''' Setting e.Cancel keeps the form from closing. The visibility change is then left to
    ''' MainWindow by passing 7.
    ''' </summary>
    Private Sub OtherMaterial_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        e.Cancel = True
        MainWindow.toggleTargetWindowVisible(7)
    End Sub
End Class
