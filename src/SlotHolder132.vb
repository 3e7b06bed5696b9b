Imports DevExpress.XtraBars

Friend NotInheritable Class SlotHolder132
    Friend Shared Sub Clear(strings As Strings)
        strings.Clear()
    End Sub
End Class
