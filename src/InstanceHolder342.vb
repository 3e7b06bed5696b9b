Friend NotInheritable Class InstanceHolder342
    Public Shared Function Apply(appearance As DevExpress.Utils.AppearanceObject) As DevExpress.Utils.TextOptions
        Return appearance.TextOptions
    End Function
    Public Shared Function Invoke(appearance As DevExpress.Utils.AppearanceObject) As DevExpress.Utils.TextOptions
        Return appearance.TextOptions
    End Function
End Class
