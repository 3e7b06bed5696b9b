Friend NotInheritable Class Yew
    Friend Shared Function GetName(target As Object) As String
        Return target.Name
    End Function
    Friend Shared Function c10979748b38de911641157d6c7fb43f4(target As Object) As String
        Return target.Name
    End Function
End Class
