Friend NotInheritable Class SlotHolder072
    Friend Shared Sub Invoke(target As Control, left As Integer)
        target.Left = left
    End Sub
    Friend Shared Sub SetValue(target As Control, left As Integer)
        target.Left = left
    End Sub
End Class
