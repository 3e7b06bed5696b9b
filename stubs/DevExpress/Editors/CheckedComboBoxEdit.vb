' Stands in for DevExpress: DevExpress.XtraEditors.CheckedComboBoxEdit, a text box whose button drops down a checked list; EditValue lists the checked values.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class CheckedComboBoxEdit
        Inherits PopupBaseEdit
        Private _refreshing As Boolean
        Public Sub New()
            [ReadOnly] = True
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property
        Public Sub RefreshEditValue()
            Dim values As New List(Of String), texts As New List(Of String)
            For Each i In Properties.Items
                If i.CheckState = CheckState.Checked Then values.Add(Convert.ToString(i.Value)) : texts.Add(i.ToString())
            Next
            _refreshing = True
            EditValue = String.Join(Properties.SeparatorChar & " ", values)
            _refreshing = False
            Text = String.Join(Properties.SeparatorChar & " ", texts)
        End Sub
        Protected Overrides Function ParseText(text As String) As Object
            Return EditValue
        End Function
        Protected Overrides Sub OnEditValueChanged()
            If Not _refreshing Then
                Dim values = Convert.ToString(EditValue).Split(Properties.SeparatorChar).Select(Function(s) s.Trim()).ToList()
                For Each i In Properties.Items
                    i.CheckState = If(values.Contains(Convert.ToString(i.Value)), CheckState.Checked, CheckState.Unchecked)
                Next
            End If
            MyBase.OnEditValueChanged()
        End Sub
        Protected Overrides Sub OnButtonPressed(button As EditorButton)
            Dim p = Properties
            If p.Items.Count = 0 AndAlso p.DataSource IsNot Nothing Then
                Dim props = ListBindingHelper.GetListItemProperties(p.DataSource)
                Dim vp = props.Find(p.ValueMember, True), dp = props.Find(If(p.DisplayMember <> "", p.DisplayMember, p.ValueMember), True)
                For Each row In DirectCast(ListBindingHelper.GetList(p.DataSource), IList)
                    p.Items.Add(New CheckedListBoxItem(If(vp Is Nothing, row, vp.GetValue(row)), If(dp Is Nothing, Convert.ToString(row), Convert.ToString(dp.GetValue(row)))))
                Next
            End If
            Dim list As New CheckedListBoxControl() With {.Width = Math.Max(Width, 150), .Height = Math.Min(300, 20 + 18 * p.Items.Count)}
            For Each i In p.Items
                list.Items.Add(New CheckedListBoxItem(i.Value, i.Description, i.CheckState))
            Next
            Dim host As New ToolStripDropDown()
            host.Items.Add(New ToolStripControlHost(list))
            AddHandler host.Closed, Sub()
                                        For n = 0 To p.Items.Count - 1
                                            p.Items(n).CheckState = list.Items(n).CheckState
                                        Next
                                        RefreshEditValue()
                                    End Sub
            host.Show(Me, New Point(0, Height))
        End Sub
    End Class
End Namespace
