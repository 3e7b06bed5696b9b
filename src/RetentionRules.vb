Friend NotInheritable Class RetentionRules
    Public Shared Function Run(item As DevExpress.XtraEditors.Controls.CheckedListBoxItem) As CheckState
        Return item.CheckState
    End Function
End Class
