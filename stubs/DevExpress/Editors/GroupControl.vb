' Stands in for DevExpress: DevExpress.XtraEditors.GroupControl, a GroupBox.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Private _caption As String = ""
        Private _showCaption As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public Property BorderStyle As BorderStyles
        Public Property GroupStyle As GroupStyle
        Public Property Borders As BorderStyles
        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                MyBase.Text = If(value, _caption, "")
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                MyBase.Text = If(_showCaption, value, "")
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
