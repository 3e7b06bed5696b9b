Imports DevExpress.XtraEditors

Friend NotInheritable Class SlotHolder036
    Friend Shared Function Create() As GroupControl
        Return New GroupControl()
    End Function
End Class
