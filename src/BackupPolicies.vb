Friend NotInheritable Class BackupPolicies
    Public Shared Sub Apply(view As DevExpress.XtraGrid.Views.Grid.GridView, style As DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        view.FocusRectStyle = style
    End Sub
End Class
