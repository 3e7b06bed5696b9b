Friend NotInheritable Class InstanceHolder242
    Public Shared Function Invoke(left As Type, right As Type) As Boolean
        Return left = right
    End Function
End Class
