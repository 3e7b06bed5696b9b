Friend NotInheritable Class NavHost
    Public Shared Sub Invoke(buttons As DevExpress.XtraEditors.Controls.EditorButtonCollection, values As DevExpress.XtraEditors.Controls.EditorButton())
        buttons.AddRange(values)
    End Sub
    Public Shared Sub Apply(buttons As DevExpress.XtraEditors.Controls.EditorButtonCollection, values As DevExpress.XtraEditors.Controls.EditorButton())
        buttons.AddRange(values)
    End Sub
End Class
