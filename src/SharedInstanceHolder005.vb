Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedInstanceHolder005
    Friend Shared Function Create() As LabelControl
        Return New LabelControl()
    End Function
End Class
