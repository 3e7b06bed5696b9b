' Stands in for DevExpress: DevExpress.XtraEditors.LabelControl, a Label.
Imports DevExpress.Utils
Namespace DevExpress.XtraEditors
    Public Class LabelControlImageOptions
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
    End Class
    Public Class LabelControl
        Inherits Label
        Public Sub New()
            AutoSize = True
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property ImageOptions As New LabelControlImageOptions()
        Public Property ImageAlignToText As ImageAlignToText
        Public Property SuperTip As SuperToolTip
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _sizeMode = value
                AutoSize = value <> LabelAutoSizeMode.None
            End Set
        End Property
        Private _sizeMode As LabelAutoSizeMode
    End Class
End Namespace
