Friend NotInheritable Class InstanceHolder122
    Public Shared Sub Run(instance As Object, type As Type, memberName As String, arguments As Object(), argumentNames As String(), typeArguments As Type())
        CompilerServices.NewLateBinding.LateSet(instance, type, memberName, arguments, argumentNames, typeArguments)
    End Sub
End Class
