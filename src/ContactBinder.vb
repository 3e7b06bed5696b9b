Friend NotInheritable Class ContactBinder
    Public Shared Sub Apply(lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel, skinName As String)
        lookAndFeel.SkinName = skinName
    End Sub
End Class
