Friend NotInheritable Class InstanceHolder63
    Public Shared Function Invoke(edit As DevExpress.XtraEditors.BaseEdit) As Object
        Return edit.EditValue
    End Function
    Public Shared Function ToText(edit As DevExpress.XtraEditors.BaseEdit) As Object
        Return edit.EditValue
    End Function
    Public Shared Function InvokeInstance(edit As DevExpress.XtraEditors.BaseEdit) As Object
        Return edit.EditValue
    End Function
    Public Shared Function c10979748b38de911641157d6c7fb43f4(edit As DevExpress.XtraEditors.BaseEdit) As Object
        Return edit.EditValue
    End Function
    Public Shared Function Resolve(edit As DevExpress.XtraEditors.BaseEdit) As Object
        Return edit.EditValue
    End Function
End Class
