' Stands in for DevExpress: DevExpress.XtraEditors.Controls.BeforeShowMenuEventArgs and its handler.
Imports DevExpress.Utils.Menu
Namespace DevExpress.XtraEditors.Controls
    Public Delegate Sub BeforeShowMenuEventHandler(sender As Object, e As BeforeShowMenuEventArgs)
    Public Class BeforeShowMenuEventArgs
        Inherits EventArgs
        Public Sub New(menu As DXPopupMenu, point As Point)
            Me.Menu = menu
            Me.Point = point
        End Sub
        Public ReadOnly Property Menu As DXPopupMenu
        Public ReadOnly Property Point As Point
    End Class
End Namespace
