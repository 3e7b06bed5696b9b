''' <summary>
''' Holds one print choice: a selection flag plus key, type name and detail texts, each exposed
''' through a plain get/set property with no checks.
''' </summary>
Public NotInheritable Class PrintOptions

    Private _selected As Boolean
    Private _key As String
    Private _typeName As String
    Private _detail As String

    Public Sub New()
        ' Selected starts from a stored value, while the three strings start empty rather than
        ' Nothing.
        _selected = EmbeddedData.ReadInt32(114312) <> 0
        _key = ""
        _typeName = ""
        _detail = ""
    End Sub

    Public Property Selected As Boolean
        Get
            Return _selected
        End Get
        Set(value As Boolean)
            _selected = value
        End Set
    End Property

    Public Property Key As String
        Get
            Return _key
        End Get
        Set(value As String)
            _key = value
        End Set
    End Property

    Public Property TypeName As String
        Get
            Return _typeName
        End Get
        Set(value As String)
            _typeName = value
        End Set
    End Property

    Public Property Detail As String
        Get
            Return _detail
        End Get
        Set(value As String)
            _detail = value
        End Set
    End Property

End Class
