Friend NotInheritable Class SingletonHolder29
    Friend Shared Sub Apply(target As Control, height As Integer)
        target.Height = height
    End Sub
    Friend Shared Sub Invoke(target As Control, height As Integer)
        target.Height = height
    End Sub
    Friend Shared Sub Run(target As Control, height As Integer)
        target.Height = height
    End Sub
    Friend Shared Sub SetHeight(target As Control, height As Integer)
        target.Height = height
    End Sub
End Class
