<Serializable()> _
Public Class UserData
    Public Property NeedCount As String
    Public Property HaveCount As String
    Public Sub New()
        ' VB upper bound ALLCOUNT (61) means 62 entries, one per item.
        Dim str(ALLCOUNT) As String 'NewCountList

        For n As Integer = 0 To ALLCOUNT
            str(n) = "0"
        Next
        Me._NeedCount = String.Join(",", str)
        Me._HaveCount = String.Join(",", str)
    End Sub
End Class
