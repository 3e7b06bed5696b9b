Imports DevExpress.Utils

Friend NotInheritable Class SlotHolder096
    Friend Shared Function Apply(appearance As AppearanceObject) As AppearanceOptions
        Return appearance.Options
    End Function
    Friend Shared Function Invoke(appearance As AppearanceObject) As AppearanceOptions
        Return appearance.Options
    End Function
End Class
