Friend NotInheritable Class NumberFormats
    Public Shared Function [Call](pathName As String, style As AppWinStyle, wait As Boolean, timeout As Integer) As Integer
        Return Shell(pathName, style, wait, timeout)
    End Function
    Public Shared Function RunProgram(pathName As String, style As AppWinStyle, wait As Boolean, timeout As Integer) As Integer
        Return Shell(pathName, style, wait, timeout)
    End Function
End Class
