' Stands in for DevExpress.XtraBars.BarButtonItem (DevExpress).
Namespace DevExpress.XtraBars
    Public Class BarButtonItem
        Inherits BarItem

        Public Sub New()
        End Sub

        Public Sub New(manager As BarManager, caption As String)
            Me.Caption = caption
            If manager IsNot Nothing Then manager.Items.Add(Me)
        End Sub
    End Class
End Namespace
