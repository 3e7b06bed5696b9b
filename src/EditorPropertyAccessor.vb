Friend NotInheritable Class EditorPropertyAccessor
    Public Shared Function Invoke(appearance As DevExpress.Utils.AppearanceObject) As DevExpress.Utils.AppearanceOptions
        Return appearance.Options
    End Function
    Public Shared Function Apply(appearance As DevExpress.Utils.AppearanceObject) As DevExpress.Utils.AppearanceOptions
        Return appearance.Options
    End Function
End Class
