Friend NotInheritable Class MetricsCounters
    Public Shared Function GetValue(edit As DevExpress.XtraEditors.CheckEdit) As Boolean
        Return edit.Checked
    End Function
End Class
