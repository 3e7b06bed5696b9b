' Stands in for DevExpress: DevExpress.XtraEditors.ListBoxControl, a ListBox.
Namespace DevExpress.XtraEditors
    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
