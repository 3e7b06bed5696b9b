' Lists the extra-info location definitions for the location chosen in LocationCombo and lets the
' user add, edit or delete them. GET_EKBILGI_YER_NAME turns the combo index into a code, and both
' the grid query and the edit dialog receive that code. Changing the selection reloads the grid
' through FILL_GridViewTanimEkBilgiYer. Adding reloads the whole grid after an OK dialog, editing
' patches only the focused row, and deleting removes the row locally once the database call
' reports success.
Imports DevExpress.XtraGrid.Views.Grid

Public NotInheritable Class ExtraInfoForm
    Public Sub New()
        Try
            ' This call is required by the designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            LocationCombo.SelectedIndex = 0
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Sub FILL_GridViewTanimEkBilgiYer()
        Try
            ' Rows are filtered by the current location code and sorted by descending ID, so the
            ' newest definitions come first. The new table replaces the grid's data source as a
            ' whole.
            Dim Table As DataTable = AppStartup.QueryTable(
                                                  "SELECT ID, NO, ADI, KISA_ADI, ADIMLAR, TABLO FROM TANIM_EKBILGI_YER WHERE YER = '" & GET_EKBILGI_YER_NAME() & "' ORDER BY ID DESC",
                                                  CommandKind.DbConnection.SelectQuery,
                                                  "",
                                                  0
                                                 )

            Me.RecordGrid.DataSource = Table
        Catch ex As Exception
            Throw
        End Try
    End Sub 'FILL_GridViewTanimEkBilgiYer
    Private Sub RecordGridView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordGridView.DoubleClick
        Try
            ' The dialog opens on the focused row's ID together with the current location code.
            Using Dialog As New ControlSamplesForm(CInt(RecordGridView.GetFocusedRowCellValue("ID")), GET_EKBILGI_YER_NAME())
            Dim DialogSonuc As DialogResult = Dialog.ShowDialog()

            If Dialog.DialogResult = System.Windows.Forms.DialogResult.OK Then
                ' Only the ADI cell is refreshed, with apostrophes stripped from the dialog text.
                ' The row's other columns keep their old values until the grid is reloaded.
                RecordGridView.SetFocusedRowCellValue("ADI", Replace(Dialog.NameTextEdit.Text, "'", ""))
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub NewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click
        Try
            ' ID 0 opens the dialog for a new record. On OK the grid is refetched rather than
            ' patched, so the new row appears.
            Using Dialog As New ControlSamplesForm(0, GET_EKBILGI_YER_NAME())
            Dim DialogSonuc As DialogResult = Dialog.ShowDialog()

            If Dialog.DialogResult = System.Windows.Forms.DialogResult.OK Then
                FILL_GridViewTanimEkBilgiYer()
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Function GET_EKBILGI_YER_NAME() As String
        Try
            Dim rValue As String = ""

            ' Indexes 0, 1 and 2 map to "1", "2" and "3". Any other index, such as -1 when nothing
            ' is selected, returns an empty string.
            Select Case LocationCombo.SelectedIndex
                Case 0
                    rValue = "1"
                Case 1
                    rValue = "2"
                Case 2
                    rValue = "3"
            End Select

            Return rValue
        Catch ex As Exception
            Throw
        End Try
    End Function
    Private Sub RecordGridView_PopupMenuShowing(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles RecordGridView.PopupMenuShowing
        Try
            Dim view As GridView = sender
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            hi = view.CalcHitInfo(e.Point)

            ' Focusing the row under the pointer makes DeleteMenuItem act on the row that was
            ' right-clicked. Clicks outside a row show no menu.
            If (hi.InRow) Then
                view.FocusedRowHandle = hi.RowHandle
                GridContextMenu.Show(view.GridControl, e.Point)
            Else
                Exit Sub
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub 'RecordGridView_PopupMenuShowing
    Private Sub DeleteMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMenuItem.Click
        Try
            '##############################################################################################
            Dim veri() As String
            Dim recordId As Integer
            Dim SilinecekBilgi As String
            Dim Sonuc As Integer
            ' Makes three slots, 0 to 2, one for each delete statement below.
            ReDim veri(2)
            Try
                recordId = CInt(RecordGridView.GetFocusedRowCellValue("ID"))
                SilinecekBilgi = CStr(RecordGridView.GetFocusedRowCellValue("ADI"))
            Catch
            End Try
            If MsgBox(SilinecekBilgi & " isimli ek bilgi yer tanımını silmek istediğinize emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = vbNo Then
                Exit Sub
            Else
                ' All three statements use the same ID and are sent together in a single
                ' ExecuteCommand call named EKBILGI_YER_SIL.
                veri(0) = "DELETE FROM TANIM_EKBILGI_YER WHERE ID = " & CStr(recordId)
                veri(1) = "DELETE FROM EKBILGI_YER_DEGERLERI WHERE YER_ID = " & CStr(recordId)
                veri(2) = "DELETE FROM EKBILGI_YER_ADIMLARI WHERE YER_ID = " & CStr(recordId)
            End If
            Sonuc = AppStartup.ExecuteCommand("", CommandKind.DbConnection.UpdateProcedure, "", 0, "", Nothing, "EKBILGI_YER_SIL", veri)
            ' A result of 0 counts as failure and leaves the grid untouched. Any other value
            ' removes the focused row from the view without a reload.
            If Sonuc = 0 Then
                MsgBox("Ek bilgi yer tanımı silinemedi.", MsgBoxStyle.Question)
            Else
                Me.RecordGridView.DeleteRow(Me.RecordGridView.FocusedRowHandle)
            End If
            '##############################################################################################
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub 'DeleteMenuItem_Click
    ''' <summary>
    ''' Each location change requeries the grid for the newly chosen location code.
    ''' </summary>
    Private Sub LocationCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocationCombo.SelectedIndexChanged
        Try
            '- RecordGridView Tablosu güncelleniyor...
            FILL_GridViewTanimEkBilgiYer()
        Catch ex As Exception
            Throw
        End Try
    End Sub 'LocationCombo_SelectedIndexChanged
End Class
