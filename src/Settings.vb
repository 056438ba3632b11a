''' <summary>
''' Holds a set of visibility flags plus three comma-separated string settings. It is marked
''' Serializable so a whole instance can be saved and restored with .NET serialization. Flags start
''' False, and the constructor fills the strings with default lists.
''' </summary>
<Serializable()> Public Class Settings
    ''' <summary>
    ''' Each of the seven flags is an independent Boolean that starts False; nothing in this class
    ''' links them to one another or to the string settings.
    ''' </summary>
    Private _BaseVisible As Boolean = False
    Public Property BaseVisible() As Boolean
        Get
            Return _BaseVisible
        End Get
        Set(ByVal value As Boolean)
            _BaseVisible = value
        End Set
    End Property
    Private _Lv1Visible As Boolean = False
    Public Property Lv1Visible() As Boolean
        Get
            Return _Lv1Visible
        End Get
        Set(ByVal value As Boolean)
            _Lv1Visible = value
        End Set
    End Property
    Private _Lv2Visible As Boolean = False
    Public Property Lv2Visible() As Boolean
        Get
            Return _Lv2Visible
        End Get
        Set(ByVal value As Boolean)
            _Lv2Visible = value
        End Set
    End Property
    Private _Lv4Visible As Boolean = False
    Public Property Lv4Visible() As Boolean
        Get
            Return _Lv4Visible
        End Get
        Set(ByVal value As Boolean)
            _Lv4Visible = value
        End Set
    End Property
    Private _Lv6Visible As Boolean = False
    Public Property Lv6Visible() As Boolean
        Get
            Return _Lv6Visible
        End Get
        Set(ByVal value As Boolean)
            _Lv6Visible = value
        End Set
    End Property
    Private _SmithVisible As Boolean = False
    Public Property SmithVisible() As Boolean
        Get
            Return _SmithVisible
        End Get
        Set(ByVal value As Boolean)
            _SmithVisible = value
        End Set
    End Property
    Private _OtherVisible As Boolean = False
    Public Property OtherVisible() As Boolean
        Get
            Return _OtherVisible
        End Get
        Set(ByVal value As Boolean)
            _OtherVisible = value
        End Set
    End Property
    ''' <summary>
    ''' Unit prices are kept as one comma-joined string rather than an array, so callers must split
    ''' and parse it themselves.
    ''' </summary>
    Private _UnitPrice As String
    Public Property UnitPrice As String
        Get
            Return _UnitPrice
        End Get
        Set(ByVal value As String)
            _UnitPrice = value
        End Set
    End Property
    ''' <summary>
    ''' PosX and PosY are parallel comma lists, so entry i of one pairs with entry i of the other.
    ''' </summary>
    Private _PosX As String
    Public Property PosX() As String
        Get
            Return _PosX
        End Get
        Set(ByVal value As String)
            _PosX = value
        End Set
    End Property
    Private _PosY As String
    Public Property PosY() As String
        Get
            Return _PosY
        End Get
        Set(ByVal value As String)
            _PosY = value
        End Set
    End Property
    Public Sub New()
        Dim i As Integer
        ' A VB array bound is the upper index, so (ALLCOUNT) gives 62 elements, indices 0 to 61.
        Dim temp_UnitPrice(ALLCOUNT) As String
        For i = 0 To ALLCOUNT
            temp_UnitPrice(i) = "0"
        Next
        ' Joining the zeros gives a list such as "0,0,0" for a bound of 2, with one more entry
        ' than the bound.
        _UnitPrice = (String.Join(",", temp_UnitPrice))
        Dim temp_PosX As String = "500"
        Dim temp_PosY As String = "300"
        ' The first value is seeded before the loop, and eight passes append more, so PosX becomes
        ' nine "500" entries and PosY nine "300" entries.
        For i = 1 To 8
            temp_PosX += ",500"
            temp_PosY += ",300"
        Next
        _PosX = temp_PosX
        _PosY = temp_PosY
    End Sub

End Class
