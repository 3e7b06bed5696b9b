' Stands in for DevExpress: DevExpress.XtraEditors.LookUpEditBase and its kinds, a list ComboBox showing DisplayMember and giving ValueMember as EditValue.
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class LookUpEditBase
        Inherits ComboEditBase
        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEditBase()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property
        Friend Sub Bind()
            Dim p = Properties
            Quiet(Sub()
                      Try
                          DataSource = Nothing
                          If p.DataSource Is Nothing Then Return
                          DisplayMember = If(p.DisplayMember <> "", p.DisplayMember, p.ValueMember)
                          ValueMember = p.ValueMember
                          DataSource = p.DataSource
                      Catch ex As ArgumentException
                      End Try
                  End Sub)
            ShowValue()
        End Sub
        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            Quiet(Sub() MyBase.OnBindingContextChanged(e))
            ShowValue()
        End Sub
        Protected Overrides Sub WriteValue(value As Object)
            If DataSource Is Nothing OrElse ValueMember = "" Then
                MyBase.WriteValue(value)
            ElseIf value Is Nothing OrElse TypeOf value Is DBNull Then
                SelectedIndex = -1
            Else
                SelectedValue = value
            End If
        End Sub
        Protected Overrides Function ReadValue() As Object
            If SelectedIndex < 0 Then Return Nothing
            If DataSource IsNot Nothing AndAlso ValueMember <> "" Then Return SelectedValue
            Return SelectedItem
        End Function
    End Class
    Public Class LookUpEdit
        Inherits LookUpEditBase
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class
    Public Class SearchLookUpEdit
        Inherits LookUpEditBase
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property
    End Class
End Namespace
