' Stands in for DevExpress: DevExpress.XtraEditors.RadioGroup, a panel of radio buttons made from Properties.Items.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class RadioGroup
        Inherits Panel
        Private ReadOnly _props As New RepositoryItemRadioGroup()
        Private _index As Integer = -1
        Public Sub New()
            _props.OwnerEdit = Me
            AddHandler _props.Items.Changed, AddressOf ShowItems
        End Sub
        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _props
            End Get
        End Property
        Public Event EditValueChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler
        Private Sub ShowItems(sender As Object, e As EventArgs)
            Controls.Clear()
            Dim y = 2
            For i = 0 To _props.Items.Count - 1
                Dim n = i
                Dim r As New RadioButton() With {.Text = _props.Items(i).Description, .Location = New Point(4, y), .AutoSize = True, .Checked = i = _index, .Enabled = _props.Items(i).Enabled}
                AddHandler r.CheckedChanged, Sub() If r.Checked Then SelectedIndex = n
                Controls.Add(r)
                y += 22
            Next
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If value = _index Then Return
                _index = value
                For i = 0 To Controls.Count - 1
                    DirectCast(Controls(i), RadioButton).Checked = i = value
                Next
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _props.RaiseEditValueChanged(Me)
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return If(_index >= 0 AndAlso _index < _props.Items.Count, _props.Items(_index).Value, Nothing)
            End Get
            Set(value As Object)
                SelectedIndex = _props.Items.IndexOfValue(value)
            End Set
        End Property
    End Class
End Namespace
