''' <summary>
''' Stores one shared IDisposable; assigning a new value never disposes the old one.
''' </summary>
Friend NotInheritable Class ResourceHandle
    Friend Shared Handle As IDisposable
End Class
