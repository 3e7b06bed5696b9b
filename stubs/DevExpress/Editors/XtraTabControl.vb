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
    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _prev As XtraTabPage
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Event SelectedPageChanging As TabPageChangingEventHandler
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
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
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(_prev, SelectedTabPage))
            _prev = SelectedTabPage
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
