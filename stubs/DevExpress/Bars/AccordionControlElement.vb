' Stands in for DevExpress.XtraBars.Navigation.AccordionControlElement (DevExpress): a header button of an accordion.
Namespace DevExpress.XtraBars.Navigation
    Public Class AccordionControlElement
        Inherits Component

        Private _expanded As Boolean
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Event Click As EventHandler

        Public Sub New()
            AddHandler Elements.Changed, Sub() Changed()
        End Sub

        Public Sub New(style As ElementStyle)
            Me.New()
            Me.Style = style
        End Sub

        Public ReadOnly Property Elements As New BarCollection(Of AccordionControlElement)
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Hint As String = ""
        Public Property Enabled As Boolean = True
        Public Property Style As ElementStyle
        Public Property ContentContainer As AccordionContentContainer
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public Property AccordionControl As AccordionControl

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                _expanded = value
                Changed()
                If AccordionControl IsNot Nothing Then AccordionControl.RaiseExpandStateChanged(Me)
            End Set
        End Property

        Private Sub Changed()
            If AccordionControl IsNot Nothing Then AccordionControl.Rebuild()
        End Sub

        Friend Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
