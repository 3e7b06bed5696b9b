Friend NotInheritable Class PhotoHolder035
    Public Shared Function Invoke(control As Control) As Point
        Return control.Location
    End Function
    Public Shared Function c10979748b38de911641157d6c7fb43f4(control As Control) As Point
        Return control.Location
    End Function
End Class
