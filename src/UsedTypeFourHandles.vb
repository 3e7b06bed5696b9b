Friend NotInheritable Class UsedTypeFourHandles
    Friend Shared Function TypeHandleOfUsedTypeFour() As RuntimeTypeHandle
        Return GetType(WaitForm1).TypeHandle
    End Function
End Class
