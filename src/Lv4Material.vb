''' <summary>
''' Edits in nine rows of need count, have count and unit price boxes flow to MainWindow, which
''' gathers inputs with setInputValues and then runs Calculate on every change. Before that, a unit
''' price edit restores any non-numeric price box from lngUnitPrice. Closing the form is cancelled
''' and handed to MainWindow's visibility toggle.
''' </summary>
Public Class Lv4Material

    ''' <summary>
    ''' Restores one price box, by row id 1 to 9, from lngUnitPrice when its text isn't numeric; any
    ''' other id matches no case and does nothing.
    ''' </summary>
    Private Sub checkUnitPriceValue(ByVal id As Integer)
        ' Row ids map to lngUnitPrice entries after this offset, so id 3 reads lngUnitPrice(35).
        Dim offset As Integer = 32

        Select Case id
        Case 1
            If Not IsNumeric(Me.UnitPrice1.Text) Then Me.UnitPrice1.Text = lngUnitPrice(offset + id)
        Case 2
            If Not IsNumeric(Me.UnitPrice2.Text) Then Me.UnitPrice2.Text = lngUnitPrice(offset + id)
        Case 3
            If Not IsNumeric(Me.UnitPrice3.Text) Then Me.UnitPrice3.Text = lngUnitPrice(offset + id)
        Case 4
            If Not IsNumeric(Me.UnitPrice4.Text) Then Me.UnitPrice4.Text = lngUnitPrice(offset + id)
        Case 5
            If Not IsNumeric(Me.UnitPrice5.Text) Then Me.UnitPrice5.Text = lngUnitPrice(offset + id)
        Case 6
            If Not IsNumeric(Me.UnitPrice6.Text) Then Me.UnitPrice6.Text = lngUnitPrice(offset + id)
        Case 7
            If Not IsNumeric(Me.UnitPrice7.Text) Then Me.UnitPrice7.Text = lngUnitPrice(offset + id)
        Case 8
            If Not IsNumeric(Me.UnitPrice8.Text) Then Me.UnitPrice8.Text = lngUnitPrice(offset + id)
        Case 9
            If Not IsNumeric(Me.UnitPrice9.Text) Then Me.UnitPrice9.Text = lngUnitPrice(offset + id)
        End Select

    End Sub

    Private Sub NeedCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeedCount1.TextChanged, _
    NeedCount2.TextChanged, NeedCount3.TextChanged, NeedCount4.TextChanged, NeedCount5.TextChanged, _
    NeedCount6.TextChanged, NeedCount7.TextChanged, NeedCount8.TextChanged, NeedCount9.TextChanged

        ' This runs on every keystroke, so Calculate also sees partly typed text.
        MainWindow.setInputValues()
        MainWindow.Calculate()

    End Sub


    Private Sub HaveCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HaveCount1.TextChanged, _
    HaveCount2.TextChanged, HaveCount3.TextChanged, HaveCount4.TextChanged, HaveCount5.TextChanged, _
    HaveCount6.TextChanged, HaveCount7.TextChanged, HaveCount8.TextChanged, HaveCount9.TextChanged

        MainWindow.setInputValues()
        MainWindow.Calculate()

    End Sub


    Private Sub UnitPrice_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitPrice1.TextChanged, _
    UnitPrice2.TextChanged, UnitPrice3.TextChanged, UnitPrice4.TextChanged, UnitPrice5.TextChanged, _
    UnitPrice6.TextChanged, UnitPrice7.TextChanged, UnitPrice8.TextChanged, UnitPrice9.TextChanged

        ' Every row is checked, not only the sender, and a restored box raises TextChanged again,
        ' which re-enters this handler.
        For i As Integer = 1 To LV4COUNT
            checkUnitPriceValue(i)
        Next

        MainWindow.setInputValues()
        MainWindow.Calculate()

    End Sub

    Private Sub Lv4Material_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling keeps this form instance and its entered values alive, and its visibility is
        ' left to toggleTargetWindowVisible.
        e.Cancel = True

        MainWindow.toggleTargetWindowVisible(4)

    End Sub
End Class
