Friend NotInheritable Class PhotoHolder128
    Public Shared Function GetValue(edit As DevExpress.XtraEditors.DateEdit) As Date
        Return edit.DateTime
    End Function
    Public Shared Function Invoke(edit As DevExpress.XtraEditors.DateEdit) As Date
        Return edit.DateTime
    End Function
    Public Shared Function Run(edit As DevExpress.XtraEditors.DateEdit) As Date
        Return edit.DateTime
    End Function
    Public Shared Function Apply(edit As DevExpress.XtraEditors.DateEdit) As Date
        Return edit.DateTime
    End Function
    Public Shared Function GetDate(edit As DevExpress.XtraEditors.DateEdit) As Date
        Return edit.DateTime
    End Function
End Class
