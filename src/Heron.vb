Friend NotInheritable Class Heron
    Public Shared Function Run(item As DevExpress.XtraEditors.Controls.CheckedListBoxItem) As Object
        Return item.Value
    End Function
    Public Shared Function GetValue(item As DevExpress.XtraEditors.Controls.CheckedListBoxItem) As Object
        Return item.Value
    End Function
    Public Shared Function Invoke(item As DevExpress.XtraEditors.Controls.CheckedListBoxItem) As Object
        Return item.Value
    End Function
End Class
