' Stands in for DevExpress: DevExpress.Utils.Menu popup menu and items.
Namespace DevExpress.Utils.Menu
    Public Class DXMenuItem
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        Public Sub New(caption As String, click As EventHandler)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub
        Public Property Caption As String = ""
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property BeginGroup As Boolean
        Public Property Tag As Object
        Public Property Image As Image
        Public Event Click As EventHandler
        Public Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class
    Public Class DXPopupMenu
        Inherits DXMenuItem
        Public ReadOnly Property Items As New List(Of DXMenuItem)()
    End Class
End Namespace
