' Stands in for DevExpress: DevExpress.XtraEditors.ListBoxControl, a ListBox, and its ListBoxItemCollection.
Namespace DevExpress.XtraEditors
    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Shadows ReadOnly Property Items As Controls.ListBoxItemCollection
            Get
                Return DirectCast(MyBase.Items, Controls.ListBoxItemCollection)
            End Get
        End Property
        Protected Overrides Function CreateItemCollection() As ObjectCollection
            Return New Controls.ListBoxItemCollection(Me)
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class ListBoxItemCollection
        Inherits ListBox.ObjectCollection
        Public Sub New(owner As ListBox)
            MyBase.New(owner)
        End Sub
    End Class
End Namespace
