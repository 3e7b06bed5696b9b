Friend NotInheritable Class MaskHost
    Public Shared Function GetText(dialog As DevExpress.XtraEditors.XtraFileDialogBase) As String
        Return dialog.FileName
    End Function
    Public Shared Function Invoke(dialog As DevExpress.XtraEditors.XtraFileDialogBase) As String
        Return dialog.FileName
    End Function
End Class
