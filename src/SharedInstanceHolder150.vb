Imports DevExpress.XtraBars

Friend NotInheritable Class SharedInstanceHolder150
    Friend Shared Function Invoke(strings As Strings, index As Integer) As String
        Return strings(index)
    End Function
End Class
