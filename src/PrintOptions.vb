''' <summary>
''' Plain holder for one print option. The text properties start empty rather than Nothing.
''' </summary>
Public NotInheritable Class PrintOptions

    Private _selected As Boolean
    Private _caption As String
    Private _description As String
    Private _note As String

    Public Sub New()
        ' The default for Selected comes from stored data, not a literal.
        _selected = EmbeddedData.ReadInt32(114312) <> 0
        ' Empty strings let callers concatenate or compare these values without null checks.
        _caption = ""
        _description = ""
        _note = ""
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
            Return _caption
        End Get
        Set(value As String)
            _caption = value
        End Set
    End Property

    Public Property TypeName As String
        Get
            Return _description
        End Get
        Set(value As String)
            _description = value
        End Set
    End Property

    Public Property Detail As String
        Get
            Return _note
        End Get
        Set(value As String)
            _note = value
        End Set
    End Property

End Class
