Friend NotInheritable Class ProtectedInstanceHolder040
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Columns.OptionsColumn, value As Boolean)
        options.ReadOnly = value
    End Sub
End Class
