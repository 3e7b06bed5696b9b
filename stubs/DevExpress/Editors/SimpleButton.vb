' Stands in for DevExpress: DevExpress.XtraEditors.SimpleButton, a Button.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors
    Public Class SimpleButtonImageOptions
        Private ReadOnly _owner As ButtonBase
        Public Sub New(owner As ButtonBase)
            _owner = owner
        End Sub
        Public Property Image As Image
            Get
                Return _owner.Image
            End Get
            Set(value As Image)
                _owner.Image = value
            End Set
        End Property
        Public Property ImageIndex As Integer = -1
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property Location As ImageLocation
        Public Property SvgImage As Object
        Public Property SvgImageSize As Size
    End Class
    Public Class SimpleButton
        Inherits Button
        Public Sub New()
            ImageOptions = New SimpleButtonImageOptions(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property ImageOptions As SimpleButtonImageOptions
        Public Property ButtonStyle As BorderStyles
        Public Property AllowFocus As Boolean = True
    End Class
End Namespace
