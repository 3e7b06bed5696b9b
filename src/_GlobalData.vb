Friend NotInheritable Class _GlobalData
    Public Shared ReadOnly ProgramName As New DevExpress.XtraBars.BarEditItem()
End Class
