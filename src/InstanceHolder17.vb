Friend NotInheritable Class InstanceHolder17
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Columns.OptionsColumn, value As Boolean)
        options.ShowInCustomizationForm = value
    End Sub
End Class
