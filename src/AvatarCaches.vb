Friend NotInheritable Class AvatarCaches
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Views.Grid.GridOptionsLayout, version As String)
        options.LayoutVersion = version
    End Sub
End Class
