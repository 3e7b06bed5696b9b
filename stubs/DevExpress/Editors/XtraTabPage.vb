' Stands in for DevExpress: DevExpress.XtraTab.XtraTabPage, a TabPage that can be hidden.
Namespace DevExpress.XtraTab
    Public Class XtraTabPage
        Inherits TabPage
        Private _visible As Boolean = True
        Private _owner As TabControl
        Private _index As Integer
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                If Not value AndAlso TypeOf Parent Is TabControl Then
                    Detach()
                ElseIf value AndAlso _owner IsNot Nothing Then
                    _owner.TabPages.Insert(Math.Min(_index, _owner.TabPages.Count), Me)
                End If
            End Set
        End Property
        Friend Sub Detach()
            _owner = DirectCast(Parent, TabControl)
            _index = _owner.TabPages.IndexOf(Me)
            _owner.TabPages.Remove(Me)
        End Sub
    End Class
End Namespace
