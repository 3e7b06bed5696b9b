' Stands in for DevExpress.XtraBars.BarEditItem (DevExpress): an item that holds an editor value; in a menu
' its repository editor shows as a drop-down box whose choice or typed text becomes EditValue.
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

        Friend Function CreateEditor() As ToolStripItem
            Dim box As New ToolStripComboBox(Name) With {.ToolTipText = Caption, .AutoSize = False, .Width = If(EditWidth > 0, EditWidth, 150)}
            Dim values As New List(Of Object)
            Dim lookup = TryCast(Edit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase)
            Dim combo = TryCast(Edit, DevExpress.XtraEditors.Repository.RepositoryItemComboBox)
            If lookup IsNot Nothing Then
                Dim list = TryCast(ListBindingHelper.GetList(lookup.DataSource), IList)
                Dim member = If(list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(lookup.DataSource).Find(lookup.ValueMember, True))
                If list IsNot Nothing Then
                    For Each row In list
                        values.Add(If(member Is Nothing, row, member.GetValue(row)))
                    Next
                End If
            ElseIf combo IsNot Nothing Then
                values.AddRange(combo.Items)
            End If
            For Each value In values
                box.Items.Add(If(Edit Is Nothing, Convert.ToString(value), Edit.GetDisplayText(value)))
            Next
            box.Text = If(Edit Is Nothing, Convert.ToString(_value), Edit.GetDisplayText(_value))
            AddHandler box.SelectedIndexChanged, Sub()
                                                     If box.SelectedIndex >= 0 Then EditValue = values(box.SelectedIndex)
                                                 End Sub
            AddHandler box.KeyDown, Sub(sender As Object, e As KeyEventArgs)
                                        If e.KeyCode = Keys.Enter AndAlso box.SelectedIndex < 0 Then EditValue = box.Text
                                    End Sub
            Return box
        End Function
    End Class
End Namespace
