Friend NotInheritable Class ContactStore
    Public Shared Function GetDefault() As DevExpress.LookAndFeel.UserLookAndFeel
        Return DevExpress.LookAndFeel.UserLookAndFeel.Default
    End Function
End Class
