Imports DevExpress.XtraGrid

Friend NotInheritable Class SharedHolder122
    Friend Shared Sub Apply(rule As GridFormatRule, name As String)
        rule.Name = name
    End Sub
    Friend Shared Sub Invoke(rule As GridFormatRule, name As String)
        rule.Name = name
    End Sub
End Class
