Friend NotInheritable Class LightHost
    Public Shared Function Invoke(edit As DevExpress.XtraEditors.ComboBoxEdit) As Integer
        Return edit.SelectedIndex
    End Function
    Public Shared Function Invoke(edit As DevExpress.XtraEditors.RadioGroup) As Integer
        Return edit.SelectedIndex
    End Function
    Public Shared Function Invoke(edit As DevExpress.XtraEditors.CheckEdit) As CheckState
        Return edit.CheckState
    End Function
    Public Shared Function GetIndex(edit As DevExpress.XtraEditors.ComboBoxEdit) As Integer
        Return edit.SelectedIndex
    End Function
    Public Shared Function Apply(edit As DevExpress.XtraEditors.ComboBoxEdit) As Integer
        Return edit.SelectedIndex
    End Function
    Public Shared Function GetValue(edit As DevExpress.XtraEditors.ComboBoxEdit) As Integer
        Return edit.SelectedIndex
    End Function
    Public Shared Function Run(edit As DevExpress.XtraEditors.ComboBoxEdit) As Integer
        Return edit.SelectedIndex
    End Function
End Class
