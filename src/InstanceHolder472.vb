Friend NotInheritable Class InstanceHolder472
    Public Shared Function GetNewValue(e As DevExpress.XtraEditors.Controls.ChangingEventArgs) As Object
        Return e.NewValue
    End Function
End Class
