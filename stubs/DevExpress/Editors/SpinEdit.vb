' Stands in for DevExpress: DevExpress.XtraEditors.SpinEdit, a text box holding a number.
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class SpinEdit
        Inherits ButtonEdit
        Public Sub New()
            EditValue = 0D
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemSpinEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property
        Public Property Value As Decimal
            Get
                Return If(EditValue Is Nothing, 0D, Convert.ToDecimal(EditValue))
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As Decimal
            If Decimal.TryParse(text, d) Then Return d
            Return Nothing
        End Function
        Private Sub Spin(up As Boolean)
            Dim v = Value + If(up, Properties.Increment, -Properties.Increment)
            If Properties.MaxValue > Properties.MinValue Then v = Math.Min(Math.Max(v, Properties.MinValue), Properties.MaxValue)
            Value = v
        End Sub
        Protected Overrides Sub OnButtonPressed(button As DevExpress.XtraEditors.Controls.EditorButton)
            Spin(True)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                Spin(e.KeyCode = Keys.Up)
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class
End Namespace
