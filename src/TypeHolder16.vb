Friend NotInheritable Class TypeHolder16
    Friend Shared Sub Apply(target As IDisposable)
        target.Dispose()
    End Sub
    Friend Shared Sub DisposeImage(target As IDisposable)
        target.Dispose()
    End Sub
    Friend Shared Sub Invoke(target As IDisposable)
        target.Dispose()
    End Sub
End Class
