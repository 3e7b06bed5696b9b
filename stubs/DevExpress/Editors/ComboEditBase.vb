' Stands in for DevExpress: the common part of the drop-down editors (ComboBoxEdit, LookUpEdit, ...), a ComboBox with an EditValue.
' The first editor button is the drop-down arrow; the others are shown as buttons at the right, left of the arrow.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class ComboEditBase
        Inherits ComboBox
        Private _value As Object
        Private _setting As Boolean
        Private _props As RepositoryItem
        Public Sub New()
            _props = CreateProperties()
            _props.OwnerEdit = Me
            If TypeOf _props Is RepositoryItemButtonEdit Then AddHandler DirectCast(_props, RepositoryItemButtonEdit).Buttons.Changed, AddressOf ShowButtons
        End Sub
        Private Sub ShowButtons(sender As Object, e As EventArgs)
            Controls.Clear()
            Dim buttons = DirectCast(_props, RepositoryItemButtonEdit).Buttons
            For i = 1 To buttons.Count - 1
                Dim eb = buttons(i)
                Dim c As New Button() With {.Text = If(eb.Caption <> "", eb.Caption, "..."), .Visible = eb.Visible, .Enabled = eb.Enabled, .Cursor = Cursors.Default}
                AddHandler c.Click, Sub() PerformClick(eb)
                Controls.Add(c)
            Next
            PlaceButtons()
        End Sub
        Private Sub PlaceButtons()
            For i = 0 To Controls.Count - 1
                Controls(i).SetBounds(ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 20 * (i + 1), 0, 20, ClientSize.Height)
            Next
        End Sub
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            PlaceButtons()
        End Sub
        Public Sub PerformClick(button As EditorButton)
            Dim a As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, a)
            RaiseEvent ButtonClick(Me, a)
            DirectCast(_props, RepositoryItemButtonEdit).RaiseButtonPressed(Me, button)
        End Sub
        Protected Overridable Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _props.ReadOnly
            End Get
            Set(value As Boolean)
                _props.ReadOnly = value
            End Set
        End Property
        Public Event EditValueChanged As EventHandler
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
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
                ShowValue()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _props.RaiseEditValueChanged(Me)
            End Set
        End Property
        Protected Sub ShowValue()
            Quiet(Sub() WriteValue(_value))
        End Sub
        Protected Sub Quiet(action As Action)
            Dim was = _setting
            _setting = True
            Try
                action()
            Finally
                _setting = was
            End Try
        End Sub
        Protected Overridable Sub WriteValue(value As Object)
            Dim i = If(value Is Nothing, -1, Items.IndexOf(value))
            SelectedIndex = i
            If i < 0 AndAlso DropDownStyle <> ComboBoxStyle.DropDownList Then Text = If(value Is Nothing, "", value.ToString())
        End Sub
        Protected Overridable Function ReadValue() As Object
            If SelectedIndex >= 0 Then Return SelectedItem
            Return If(DropDownStyle = ComboBoxStyle.DropDownList, Nothing, Text)
        End Function
        Private Sub TakeValue()
            If _setting Then Return
            Dim v = ReadValue()
            If Object.Equals(v, _value) Then Return
            _value = v
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ShowValue()
        End Sub
        Protected Overrides Sub OnDropDownStyleChanged(e As EventArgs)
            MyBase.OnDropDownStyleChanged(e)
            ShowValue()
        End Sub
        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            Dim p = DirectCast(_props, RepositoryItemButtonEdit)
            Dim b = If(p.Buttons.FirstOrDefault(), New EditorButton(ButtonPredefines.Combo))
            Dim a As New ButtonPressedEventArgs(b)
            ' As in DevExpress, the button that opens the drop-down raises ButtonPressed but not ButtonClick.
            RaiseEvent ButtonPressed(Me, a)
            p.RaiseButtonPressed(Me, b, False)
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            TakeValue()
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If DropDownStyle <> ComboBoxStyle.DropDownList Then TakeValue()
        End Sub
    End Class
End Namespace
