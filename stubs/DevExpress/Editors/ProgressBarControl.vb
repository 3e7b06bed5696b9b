' Stands in for DevExpress: DevExpress.XtraEditors.ProgressBarControl, a ProgressBar whose EditValue is its position.
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class ProgressBarControl
        Inherits ProgressBar
        Private ReadOnly _props As New RepositoryItemProgressBar()
        Public Sub New()
            _props.OwnerEdit = Me
        End Sub
        Public ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return _props
            End Get
        End Property
        Public Event EditValueChanged As EventHandler
        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(v As Integer)
                Value = Math.Min(Math.Max(v, Minimum), Maximum)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return Position
            End Get
            Set(v As Object)
                Position = If(v Is Nothing OrElse TypeOf v Is DBNull, 0, CInt(v))
            End Set
        End Property
    End Class
End Namespace
