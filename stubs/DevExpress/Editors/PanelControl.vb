' Stands in for DevExpress: DevExpress.XtraEditors.PanelControl, a Panel.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Shadows Property BorderStyle As BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
