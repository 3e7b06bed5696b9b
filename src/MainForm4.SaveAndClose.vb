' Event handlers for an invoice form: one computes a balance figure, one makes a direct exit call,
' and one makes the same exit call only after validation and saving succeed.
Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ItemColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend ItemButtonEdit As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents PrintInvoiceButton As DevExpress.XtraEditors.SimpleButton
    Friend IdRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents DueDateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend ItemNineRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents WithholdingEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents OpenUydsButton As DevExpress.XtraEditors.SimpleButton
    Friend DiscountPercentRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend MainRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend HiddenItemRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ShowTaskButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CreateTaskButton As DevExpress.XtraEditors.SimpleButton

#Region "buton"
    ''' <summary>
    ''' Passes GorevOlustur to PhotoHolder045 with a computed figure: the SingletonHolder16 result
    ''' for GorevOlustur, minus the DiscountCalculator result, minus an integer read from
    ''' EmbeddedData.
    ''' </summary>
    Private Sub CalculateBalance(sender As Object, e As EventArgs)

        PhotoHolder045.Invoke(GorevOlustur, SingletonHolder16.Invoke(GorevOlustur) - DiscountCalculator.Invoke(GorevOlustur) - EmbeddedData.ReadInt32(64744))

    End Sub

    Private Sub CloseButtonClick(sender As Object, e As EventArgs)

        ' Skips validation and saving and sets no DialogResult, unlike ConfirmAndClose.
        SharedHolder042.Invoke(Me)

    End Sub

    Private Sub ConfirmAndClose(sender As Object, e As EventArgs)

        ' If ValidateAndSave returns False, nothing else in this handler runs.
        If ValidateAndSave() Then
            ' The DialogResult is cast from an EmbeddedData integer and passed before the exit
            ' call.
            SharedInstanceHolder053.Invoke(Me, CType(EmbeddedData.ReadInt32(64748), DialogResult))
            SharedHolder042.Invoke(Me)
        End If

    End Sub
#End Region

End Class
