Friend NotInheritable Class ProtectedHolder133
    Public Shared Function GetFlag(options As DevExpress.XtraVerticalGrid.VGridOptionsBehavior) As Boolean
        Return options.Editable
    End Function
End Class
