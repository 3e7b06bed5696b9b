Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedInstanceHolder151
    Friend Shared Function Read(panel As DockPanel) As DockVisibility
        Return panel.Visibility
    End Function
    Friend Shared Function Execute(panel As DockPanel) As DockVisibility
        Return panel.Visibility
    End Function
    Friend Shared Function Execute(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
End Class
