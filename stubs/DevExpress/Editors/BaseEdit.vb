' Stands in for DevExpress: DevExpress.XtraEditors.BaseEdit, a TextBox whose EditValue follows its Text.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class BaseEdit
        Inherits TextBox
        Private _value As Object
        Private _setting As Boolean
        Private _props As RepositoryItem
        Public Sub New()
            _props = CreateProperties()
            _props.OwnerEdit = Me
        End Sub
        Protected Overridable Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(value, _value) Then Return
                Dim a As New ChangingEventArgs(_value, value)
                RaiseEvent EditValueChanging(Me, a)
                _props.RaiseEditValueChanging(Me, a)
                If a.Cancel Then Return
                _value = value
                _setting = True
                Try
                    MyBase.Text = FormatValue(value)
                Finally
                    _setting = False
                End Try
                OnEditValueChanged()
            End Set
        End Property
        Protected Overridable Function FormatValue(value As Object) As String
            Return _props.DisplayFormat.GetDisplayText(value)
        End Function
        Protected Overridable Function ParseText(text As String) As Object
            Return text
        End Function
        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _setting Then
                Dim v = ParseText(MyBase.Text)
                If Not Object.Equals(v, _value) Then
                    _value = v
                    OnEditValueChanged()
                End If
            End If
            MyBase.OnTextChanged(e)
        End Sub
    End Class
End Namespace
