Friend NotInheritable Class InstanceHolder743
    Public Shared Sub Apply(appearance As DevExpress.Utils.AppearanceObject, color As Color)
        appearance.BackColor = color
    End Sub
    Public Shared Sub Invoke(appearance As DevExpress.Utils.AppearanceObject, color As Color)
        appearance.BackColor = color
    End Sub
End Class
