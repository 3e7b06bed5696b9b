' Stands in for DevExpress.XtraBars.BarManager (DevExpress): owns items and raises ItemClick for each click on them.
Namespace DevExpress.XtraBars
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            Items = New BarItems(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property DockControls As New BarDockControls
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property Images As Object

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
