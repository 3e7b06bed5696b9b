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
        Public Property ToolTip As String = ""
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Event EditValueChanged As EventHandler
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso CBool(value)
            End Set
        End Property
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub
    End Class
End Namespace
