Friend NotInheritable Class ProtectedInstanceHolder037
    Public Shared Sub [Call](timer As Timer, interval As Integer)
        timer.Interval = interval
    End Sub
    Public Shared Sub SetInterval(timer As Timer, interval As Integer)
        timer.Interval = interval
    End Sub
    Public Shared Sub SetValue(timer As Timer, interval As Integer)
        timer.Interval = interval
    End Sub
    Public Shared Sub ApplyState(timer As Timer, interval As Integer)
        timer.Interval = interval
    End Sub
    Public Shared Sub Apply(timer As Timer, interval As Integer)
        timer.Interval = interval
    End Sub
    Public Shared Sub SetPosition(timer As Timer, interval As Integer)
        timer.Interval = interval
    End Sub
End Class
