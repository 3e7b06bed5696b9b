' Second name of the shared services (CommandKind): the same members and enums, plus its own names for the connection enum.
Public Class AccessFlags
    Inherits CommandKind

    Public Enum Mode
        Main = DbConnection.Main
    End Enum

    Public Enum QueryMode
        Main = DbConnection.Main
    End Enum
End Class
