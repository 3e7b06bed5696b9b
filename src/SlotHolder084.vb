Imports DevExpress.XtraEditors

Friend NotInheritable Class SlotHolder084
    Friend Shared Function Create() As SimpleButton
        Return New SimpleButton()
    End Function
End Class
