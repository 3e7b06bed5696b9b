' Stands in for DevExpress: DevExpress.XtraEditors.CheckEdit, a CheckBox whose EditValue is its Checked.
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class CheckEdit
        Inherits CheckBox
        Private ReadOnly _props As New RepositoryItemCheckEdit()
        Public Sub New()
            _props.OwnerEdit = Me
        End Sub
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _props
            End Get
        End Property
        Public Event EditValueChanged As EventHandler
        Public Property EditValue As Object
            Get
                Return If(Checked, _props.ValueChecked, _props.ValueUnchecked)
            End Get
            Set(value As Object)
                Checked = Object.Equals(value, _props.ValueChecked) OrElse (TypeOf value Is Boolean AndAlso CBool(value)) OrElse (IsNumeric(value) AndAlso CDbl(value) <> 0)
            End Set
        End Property
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub
    End Class
End Namespace
