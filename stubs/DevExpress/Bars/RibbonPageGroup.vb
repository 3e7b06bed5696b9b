' Stands in for DevExpress.XtraBars.Ribbon.RibbonPageGroup (DevExpress): a titled part of a page's menu.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageGroup
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Text As String = ""
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
    End Class
End Namespace
