Friend NotInheritable Class TypeHolder22
    Friend Shared Function ReadValue(target As Object) As Object
        Return target.Tag
    End Function
    Friend Shared Function c10979748b38de911641157d6c7fb43f4(target As Object) As Object
        Return target.Tag
    End Function
End Class
