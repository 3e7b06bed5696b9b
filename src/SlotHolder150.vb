Imports DevExpress.XtraEditors

Friend NotInheritable Class SlotHolder150
    Friend Shared Function Apply(button As SimpleButton) As SimpleButtonImageOptions
        Return button.ImageOptions
    End Function
    Friend Shared Function Invoke(button As SimpleButton) As SimpleButtonImageOptions
        Return button.ImageOptions
    End Function
End Class
