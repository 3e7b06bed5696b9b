Friend NotInheritable Class IconSets
    Public Shared Sub Apply(options As DevExpress.Utils.TextOptions, value As DevExpress.Utils.WordWrap)
        options.WordWrap = value
    End Sub
    Public Shared Sub Invoke(options As DevExpress.Utils.TextOptions, value As DevExpress.Utils.WordWrap)
        options.WordWrap = value
    End Sub
End Class
