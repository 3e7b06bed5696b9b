' Stands in for DevExpress: DevExpress.XtraTab.XtraTabControl, a TabControl, and its page-change events.
Namespace DevExpress.XtraTab
    Public Class TabPageChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class
    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Event SelectedPageChanging As TabPageChangingEventHandler
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p = TryCast(e.Control, XtraTabPage)
            If p IsNot Nothing AndAlso Not p.PageVisible Then p.Detach()
        End Sub
        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            Dim a As New TabPageChangingEventArgs(SelectedTabPage, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, a)
            e.Cancel = a.Cancel
            MyBase.OnSelecting(e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
