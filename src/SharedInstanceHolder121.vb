Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedInstanceHolder121
    Friend Shared Sub ClearError()
        ProjectData.ClearProjectError()
    End Sub
    Friend Shared Sub Reset()
        ProjectData.ClearProjectError()
    End Sub
End Class
