Friend NotInheritable Class SlotHolder116
    Friend Shared Sub SetFont(target As Control, font As Font)
        target.Font = font
    End Sub
End Class
