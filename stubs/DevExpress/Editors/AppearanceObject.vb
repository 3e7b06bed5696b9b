' Stands in for DevExpress: DevExpress.Utils.AppearanceObject, its options and text options.
Namespace DevExpress.Utils
    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class
    Public Class AppearanceObject
        Public Property Font As Font = Control.DefaultFont
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FontSizeDelta As Integer
        Public Property Image As Image
        Public ReadOnly Property TextOptions As New TextOptions()
        Public ReadOnly Property Options As New AppearanceOptions()
    End Class
    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class
End Namespace
