Friend NotInheritable Class SingletonHolder16
    Friend Shared Function Execute(target As Object) As Integer
        Return target.Width
    End Function
    Friend Shared Function GetValue(target As Object) As Integer
        Return target.Width
    End Function
    Friend Shared Function Invoke(target As Object) As Integer
        Return target.Width
    End Function
    Friend Shared Function Read(target As Object) As Integer
        Return target.Width
    End Function
    Friend Shared Function Run(target As Object) As Integer
        Return target.Width
    End Function
End Class
