' Stands in for DevExpress.XtraBars.Ribbon.RibbonPage (DevExpress): a menu of the ribbon.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPage
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            _text = text
        End Sub

        Public ReadOnly Property Groups As New BarCollection(Of RibbonPageGroup)
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Ribbon As RibbonControl

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Ribbon IsNot Nothing Then Ribbon.RefreshPages()
            End Set
        End Property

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
