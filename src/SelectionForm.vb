''' <summary>
''' A dialog that fills a checked list with rows from a query built around the area number it
''' receives, and lets the user tick entries. The constructor loads the items and picks the check
''' mode. The select button either shows a message and keeps the form open, or sets a dialog result
''' and closes it.
''' </summary>
Public NotInheritable Class SelectionForm
    Dim G_HangiAlan As Integer
    Dim SelectedLabels As Dictionary(Of Integer, String)

    Public Sub New(ByVal HangiAlan As Integer, Optional ByVal BintSecenekler As Boolean = False)
        InitializeComponent()
        G_HangiAlan = HangiAlan

        ' The area number is concatenated directly between two fixed strings to form the query
        ' text, so each HangiAlan value gives a different query.
        Dim Iller_Dt As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(279505) & HangiAlan & ResourceStrings2.GetString2(279592), CType(EmbeddedData.ReadInt32(48612), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(48616))
        Dim item As DevExpress.XtraEditors.Controls.CheckedListBoxItem
        If Iller_Dt.Rows.Count > EmbeddedData.ReadInt32(48620) Then
            For InI As Integer = EmbeddedData.ReadInt32(48624) To Iller_Dt.Rows.Count - EmbeddedData.ReadInt32(48628) Step EmbeddedData.ReadInt32(48632)
                item = New DevExpress.XtraEditors.Controls.CheckedListBoxItem
                ' Each caption joins three columns of the row with fixed separators, while Value
                ' keeps only the first column.
                item.Description = ResourceStrings2.GetString2(279621) & Iller_Dt.Rows(InI).Item(ResourceStrings2.GetString2(84634)) & ResourceStrings2.GetString2(279646) & Iller_Dt.Rows(InI).Item(ResourceStrings2.GetString2(20593)) & ResourceStrings2.GetString2(279683) & Iller_Dt.Rows(InI).Item(ResourceStrings2.GetString2(60493))
                item.Value = Iller_Dt.Rows(InI).Item(ResourceStrings2.GetString2(84634))
                InfoCheckList.Items.Add(item)
            Next
        End If
        ' BintSecenekler only chooses between two stored check modes; the list contents are the
        ' same either way.
        If BintSecenekler Then
            InfoCheckList.CheckMode = CType(EmbeddedData.ReadInt32(48636), DevExpress.XtraEditors.CheckMode)
        Else
            InfoCheckList.CheckMode = CType(EmbeddedData.ReadInt32(48640), DevExpress.XtraEditors.CheckMode)
        End If

    End Sub

    Private Sub SelectButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectButton.Click
        ' When the checked count equals a stored value, only a message box appears and the form
        ' stays open.
        If InfoCheckList.CheckedItems.Count = EmbeddedData.ReadInt32(48600) Then
            Dim result As MsgBoxResult = MsgBox(ResourceStrings2.GetString2(279442), CType(EmbeddedData.ReadInt32(48604), MsgBoxStyle), SessionSettings.Value)
        Else
            ' The result is set before Close so the caller sees it.
            Me.DialogResult = CType(EmbeddedData.ReadInt32(48608), DialogResult)
            Me.Close()
        End If
    End Sub

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        ' Closing without setting DialogResult leaves whatever result the form already had.
        Me.Close()
    End Sub
End Class
