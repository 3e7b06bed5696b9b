' Stands in for DevExpress.XtraTabbedMdi.XtraTabbedMdiManager (DevExpress): the MDI children of its MdiParent
' are shown as plain MDI windows, each opened maximized like a tab.
Namespace DevExpress.XtraTabbedMdi
    Public Class XtraTabbedMdiManager
        Inherits Component

        Private _parent As Form

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property MdiParent As Form
            Get
                Return _parent
            End Get
            Set(value As Form)
                If _parent IsNot Nothing Then RemoveHandler _parent.MdiChildActivate, AddressOf OnChildActivate
                _parent = value
                If value Is Nothing Then Return
                value.IsMdiContainer = True
                AddHandler value.MdiChildActivate, AddressOf OnChildActivate
            End Set
        End Property

        Public ReadOnly Property SelectedPage As Form
            Get
                Return If(_parent Is Nothing, Nothing, _parent.ActiveMdiChild)
            End Get
        End Property

        Private Sub OnChildActivate(sender As Object, e As EventArgs)
            Dim child As Form = _parent.ActiveMdiChild
            If child IsNot Nothing AndAlso child.WindowState <> FormWindowState.Maximized Then child.WindowState = FormWindowState.Maximized
        End Sub
    End Class
End Namespace
