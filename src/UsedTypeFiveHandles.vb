Friend NotInheritable Class UsedTypeFiveHandles
    Friend Shared Function TypeHandleOfUsedTypeFive() As RuntimeTypeHandle
        Return GetType(GridForm2).TypeHandle
    End Function
End Class
