Friend NotInheritable Class AnchorHolder
    Public Shared Function Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit) As DevExpress.XtraEditors.Controls.EditorButtonCollection
        Return properties.Buttons
    End Function
    Public Shared Function Apply(properties As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit) As DevExpress.XtraEditors.Controls.EditorButtonCollection
        Return properties.Buttons
    End Function
    Public Shared Function GetItems(strip As ToolStrip) As ToolStripItemCollection
        Return strip.Items
    End Function
End Class
