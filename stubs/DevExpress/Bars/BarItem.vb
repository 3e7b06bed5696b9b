' Stands in for DevExpress.XtraBars.BarItem (DevExpress): a command shown in menus; a click raises ItemClick.
Namespace DevExpress.XtraBars
    Public Class BarItem
        Inherits Component

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Id As Integer
        Public Property Enabled As Boolean = True
        Public Property Visibility As BarItemVisibility
        Public Property Hint As String = ""
        Public Property Description As String = ""
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property Manager As BarManager
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        Public Property Glyph As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
            End Set
        End Property

        Public Property LargeGlyph As Image
            Get
                Return ImageOptions.LargeImage
            End Get
            Set(value As Image)
                ImageOptions.LargeImage = value
            End Set
        End Property

        Friend Overridable ReadOnly Property SubLinks As BarItemLinkCollection
            Get
                Return Nothing
            End Get
        End Property

        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub

        Protected Friend Overridable Sub OnClick(link As BarItemLink)
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            If Manager IsNot Nothing Then Manager.RaiseItemClick(e)
        End Sub
    End Class
End Namespace
