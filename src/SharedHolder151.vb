Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder151
    Friend Shared Function [Call](value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Convert(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Execute(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function GetContent(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function GetPage(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function GetPath(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function GetText(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function InvokeOn(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Prepare(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Read(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Resolve(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function ToText(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Normalize(value As Object) As String
        Return Conversions.ToString(value)
    End Function
End Class
