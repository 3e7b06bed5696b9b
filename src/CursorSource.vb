Friend NotInheritable Class CursorSource
    Friend NotInheritable Class Provider
        Friend Shared ReadOnly Property BusyCursor As Cursor
            Get
                Return Cursors.WaitCursor
            End Get
        End Property
    End Class
End Class
