Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class TypeHolder03
    Friend Shared Sub Invoke(instance As Object, type As Type, memberName As String, arguments As Object(), argumentNames As String(), typeArguments As Type(), optimisticSet As Boolean, rValueBase As Boolean)
        NewLateBinding.LateSetComplex(instance, type, memberName, arguments, argumentNames, typeArguments, optimisticSet, rValueBase)
    End Sub
End Class
