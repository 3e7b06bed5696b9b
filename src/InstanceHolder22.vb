Friend NotInheritable Class InstanceHolder22
    Public Shared Sub Invoke(label As DevExpress.XtraEditors.LabelControl, mode As DevExpress.XtraEditors.LabelAutoSizeMode)
        label.AutoSizeMode = mode
    End Sub
    Public Shared Sub Apply(label As DevExpress.XtraEditors.LabelControl, mode As DevExpress.XtraEditors.LabelAutoSizeMode)
        label.AutoSizeMode = mode
    End Sub
End Class
