Friend NotInheritable Class PrairieHolder
    Public Shared Function GetFont(control As Control) As Font
        Return control.Font
    End Function
End Class
