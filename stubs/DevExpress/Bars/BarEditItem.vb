' Stands in for DevExpress.XtraBars.BarEditItem (DevExpress): an item that holds an editor value.
Namespace DevExpress.XtraBars
    Public Class BarEditItem
        Inherits BarItem

        Private _value As Object

        Public Event EditValueChanged As EventHandler

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditWidth As Integer

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Equals(value, _value) Then Return
                _value = value
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class
End Namespace
