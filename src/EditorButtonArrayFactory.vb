Friend NotInheritable Class EditorButtonArrayFactory
    Public Shared Function CreateEditorButtons(length As Integer) As DevExpress.XtraEditors.Controls.EditorButton()
        Return New DevExpress.XtraEditors.Controls.EditorButton(length - 1) {}
    End Function
End Class
