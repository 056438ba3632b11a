' Form with twenty rows of need-count, have-count and unit-price boxes that passes every edit on
' to MainWindow. Each TextChanged handler calls MainWindow.setInputValues and then
' MainWindow.Calculate, so any keystroke in any row re-runs the whole sequence rather than a
' per-row update. Unit-price edits first put back a number from lngUnitPrice in any price box
' whose text is not numeric, so Calculate always receives a numeric price. Closing the form is
' cancelled and passed to MainWindow.toggleTargetWindowVisible, so the same instance and its
' entered values survive between showings.
Partial Public Class BaseMaterial

    ''' <summary>
    ''' The Handles clauses below are attached only when InitializeComponent assigns the controls,
    ''' so no handler fires before that call returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "UnitPrice_CheckValue"
    ''' <summary>
    ''' Replaces the text of price box id with lngUnitPrice(id) when the text is not numeric. Any id
    ''' outside 1 to 20 matches no Case and changes nothing.
    ''' </summary>
    Private Sub checkUnitPriceValue(ByVal id As Integer)
        Select Case id
            Case 1
                ' For example, typing "abc" into box 1 puts lngUnitPrice(1) back. An empty box is
                ' also not numeric, so clearing a price restores it too.
                If Not IsNumeric(UnitPrice1.Text) Then UnitPrice1.Text = lngUnitPrice(id)
            Case 2
                If Not IsNumeric(UnitPrice2.Text) Then UnitPrice2.Text = lngUnitPrice(id)
            Case 3
                If Not IsNumeric(UnitPrice3.Text) Then UnitPrice3.Text = lngUnitPrice(id)
            Case 4
                If Not IsNumeric(UnitPrice4.Text) Then UnitPrice4.Text = lngUnitPrice(id)
            Case 5
                If Not IsNumeric(UnitPrice5.Text) Then UnitPrice5.Text = lngUnitPrice(id)
            Case 6
                If Not IsNumeric(UnitPrice6.Text) Then UnitPrice6.Text = lngUnitPrice(id)
            Case 7
                If Not IsNumeric(UnitPrice7.Text) Then UnitPrice7.Text = lngUnitPrice(id)
            Case 8
                If Not IsNumeric(UnitPrice8.Text) Then UnitPrice8.Text = lngUnitPrice(id)
            Case 9
                If Not IsNumeric(UnitPrice9.Text) Then UnitPrice9.Text = lngUnitPrice(id)
            Case 10
                If Not IsNumeric(UnitPrice10.Text) Then UnitPrice10.Text = lngUnitPrice(id)
            Case 11
                If Not IsNumeric(UnitPrice11.Text) Then UnitPrice11.Text = lngUnitPrice(id)
            Case 12
                If Not IsNumeric(UnitPrice12.Text) Then UnitPrice12.Text = lngUnitPrice(id)
            Case 13
                If Not IsNumeric(UnitPrice13.Text) Then UnitPrice13.Text = lngUnitPrice(id)
            Case 14
                If Not IsNumeric(UnitPrice14.Text) Then UnitPrice14.Text = lngUnitPrice(id)
            Case 15
                If Not IsNumeric(UnitPrice15.Text) Then UnitPrice15.Text = lngUnitPrice(id)
            Case 16
                If Not IsNumeric(UnitPrice16.Text) Then UnitPrice16.Text = lngUnitPrice(id)
            Case 17
                If Not IsNumeric(UnitPrice17.Text) Then UnitPrice17.Text = lngUnitPrice(id)
            Case 18
                If Not IsNumeric(UnitPrice18.Text) Then UnitPrice18.Text = lngUnitPrice(id)
            Case 19
                If Not IsNumeric(UnitPrice19.Text) Then UnitPrice19.Text = lngUnitPrice(id)
            Case 20
                If Not IsNumeric(UnitPrice20.Text) Then UnitPrice20.Text = lngUnitPrice(id)
        End Select
    End Sub
#End Region


    ''' <summary>
    ''' One handler serves all twenty need-count boxes. The sender is ignored because MainWindow
    ''' re-reads the inputs as a whole.
    ''' </summary>
    Private Sub NeedCount_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
           NeedCount1.TextChanged, NeedCount2.TextChanged, NeedCount3.TextChanged, NeedCount4.TextChanged, NeedCount5.TextChanged, NeedCount6.TextChanged, NeedCount7.TextChanged, _
           NeedCount8.TextChanged, NeedCount9.TextChanged, NeedCount10.TextChanged, NeedCount11.TextChanged, NeedCount12.TextChanged, NeedCount13.TextChanged, NeedCount14.TextChanged, _
           NeedCount15.TextChanged, NeedCount16.TextChanged, NeedCount17.TextChanged, NeedCount18.TextChanged, NeedCount19.TextChanged, NeedCount20.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    ''' <summary>
    ''' Same sequence as the need-count handler, for the twenty have-count boxes.
    ''' </summary>
    Private Sub HaveCount_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       HaveCount1.TextChanged, HaveCount2.TextChanged, HaveCount3.TextChanged, HaveCount4.TextChanged, HaveCount5.TextChanged, HaveCount6.TextChanged, HaveCount7.TextChanged, _
       HaveCount8.TextChanged, HaveCount9.TextChanged, HaveCount10.TextChanged, HaveCount11.TextChanged, HaveCount12.TextChanged, HaveCount13.TextChanged, HaveCount14.TextChanged, _
       HaveCount15.TextChanged, HaveCount16.TextChanged, HaveCount17.TextChanged, HaveCount18.TextChanged, HaveCount19.TextChanged, HaveCount20.TextChanged
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub UnitPrice_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       UnitPrice1.TextChanged, UnitPrice2.TextChanged, UnitPrice3.TextChanged, UnitPrice4.TextChanged, UnitPrice5.TextChanged, UnitPrice6.TextChanged, UnitPrice7.TextChanged, _
       UnitPrice8.TextChanged, UnitPrice9.TextChanged, UnitPrice10.TextChanged, UnitPrice11.TextChanged, UnitPrice12.TextChanged, UnitPrice13.TextChanged, UnitPrice14.TextChanged, _
       UnitPrice15.TextChanged, UnitPrice16.TextChanged, UnitPrice17.TextChanged, UnitPrice18.TextChanged, UnitPrice19.TextChanged, UnitPrice20.TextChanged

        Dim i As Integer
        ' Every price box from 1 to BASECOUNT is checked, not only the sender. Ids above 20 fall
        ' through checkUnitPriceValue without effect.
        For i = 1 To BASECOUNT
            checkUnitPriceValue(i)
        Next
        ' Runs after the check, so Calculate never sees a non-numeric price that could have been
        ' restored.
        MainWindow.setInputValues()
        MainWindow.Calculate()
    End Sub

    Private Sub BaseMaterial_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancelling the close keeps the form and its control values alive.
        e.Cancel = True
        ' MainWindow takes over visibility from here. The argument 1 is passed unchanged.
        MainWindow.toggleTargetWindowVisible(1)
    End Sub

End Class
