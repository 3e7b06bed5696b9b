Friend NotInheritable Class SlotHolder090
    Friend Shared Function GetEnumerator(items As IEnumerable) As IEnumerator
        Return items.GetEnumerator()
    End Function
End Class
