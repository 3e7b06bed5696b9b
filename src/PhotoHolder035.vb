Friend NotInheritable Class PhotoHolder035
    Public Shared Function Invoke(control As Control) As Point
        Return control.Location
    End Function
    Public Shared Function GetLocation(control As Control) As Point
        Return control.Location
    End Function
End Class
