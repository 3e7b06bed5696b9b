Friend NotInheritable Class GridFormatRuleFactory
    Public Shared Function Create() As DevExpress.XtraGrid.GridFormatRule
        Return New DevExpress.XtraGrid.GridFormatRule()
    End Function
End Class
