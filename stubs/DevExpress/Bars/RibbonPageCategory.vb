' Stands in for DevExpress.XtraBars.Ribbon.RibbonPageCategory (DevExpress): its pages join the ribbon's menus while visible.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageCategory
        Inherits Component

        Private _visible As Boolean = True

        Public Sub New()
            AddHandler Pages.Changed, Sub() If Ribbon IsNot Nothing Then Ribbon.RefreshPages()
        End Sub

        Public ReadOnly Property Pages As New BarCollection(Of RibbonPage)
        Public Property Text As String = ""
        Public Property Name As String = ""
        Public Property Color As Color
        Public Property Ribbon As RibbonControl

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.RefreshPages()
            End Set
        End Property
    End Class
End Namespace
