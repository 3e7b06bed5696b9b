Friend NotInheritable Class EqualityHelper
    Public Shared Function Invoke(group As DevExpress.XtraEditors.RadioGroup) As Integer
        Return group.SelectedIndex
    End Function
End Class
