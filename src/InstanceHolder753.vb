Friend NotInheritable Class InstanceHolder753
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsCustomization, value As Boolean)
        options.AllowGroup = value
    End Sub
End Class
