' Event data of DataEventHandler (SharedEditors.vb).
Friend Class DataEventArgs
    Inherits EventArgs
End Class
