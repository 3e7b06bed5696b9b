Friend NotInheritable Class MarshHolder
    Public Shared Function GetFileNames(dialog As DevExpress.XtraEditors.XtraFileDialogBase) As String()
        Return dialog.FileNames
    End Function
End Class
