' Stands in for DevExpress.XtraBars.BarCheckItem (DevExpress): a click flips Checked.
Namespace DevExpress.XtraBars
    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                _checked = value
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Protected Friend Overrides Sub OnClick(link As BarItemLink)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub
    End Class
End Namespace
