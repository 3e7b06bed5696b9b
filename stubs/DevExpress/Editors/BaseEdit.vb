' Stands in for DevExpress: DevExpress.XtraEditors.BaseEdit, a TextBox whose EditValue follows its Text; the list and radio editors convert to a BaseEdit that reads and writes their EditValue.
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
        Public Overridable Property EditValue As Object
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
        Public Shared Widening Operator CType(edit As ComboEditBase) As BaseEdit
            Return New EditLink(edit)
        End Operator
        Public Shared Widening Operator CType(edit As RadioGroup) As BaseEdit
            Return New EditLink(edit)
        End Operator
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
    Friend NotInheritable Class EditLink
        Inherits BaseEdit
        Private ReadOnly _target As Object
        Public Sub New(target As Control)
            _target = target
        End Sub
        Public Overrides Property EditValue As Object
            Get
                Return _target.EditValue
            End Get
            Set(value As Object)
                _target.EditValue = value
            End Set
        End Property
    End Class
End Namespace
