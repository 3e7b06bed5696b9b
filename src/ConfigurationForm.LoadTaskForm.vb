' Sets up the task form's controls on load: it records the owner id in the shared system data
' table for the grid helpers, may fill the combo box from a spreadsheet table, and starts with
' task creation unchecked, sending any exception to the error logger.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.Utils

Partial Public NotInheritable Class ConfigurationForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckGorevolustur As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CmdGoreviGoster As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraOpenFileDialog1 As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents TxtMakam As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CmdDosyayiAc As DevExpress.XtraEditors.SimpleButton

    Private Sub LoadTaskForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Try


            ' A record id below 1 fills the combo box through BankaEkle, with an empty second
            ' argument.
            If _recordId < 1 Then  'HİÇKİMSE EKLENMEMİŞ
                BankaEkle(TxtMakam, "")
            End If

            ' The owner id goes into the first row's "sonsatir" column before any grid helper is
            ' called with this form's name.
            SistemVerisi.Tables!sistemverisi.Rows(0)("sonsatir") = _ownerId
            BuGridviewHucreRenk(Me.Name, 0, False)
            ' Only owner ids above 1 set a first-read row, one lower than the owner id; for
            ' example, owner id 10 gives 9, so the value is never below 1.
            If _ownerId > 1 Then
                SistemVerisi.Tables!sistemverisi.Rows(0)("gridokunanilksatir") = _ownerId - 1
                BuGridviewGosterilecekSatir(Me.Name, True)
            End If


            If _recordId > 4 Then

                ' Passes one past the record id; e.g. a record id of 5 passes 6.
                Dim Dt As DataTable = GridDoldurSpreadsheet(SecilenBirimDbYolu, "Falbant_temp", Val(_recordId) + 1)
                ' The combo box text takes the first value of column 0 in the returned table.
                TxtMakam.Text = BuDataTablodanSutundakiİlkveri(Dt, 0)
            End If
            CheckGorevolustur.Checked = False
            ' Owner ids below 50000 also disable the checkbox, and because it was just unchecked,
            ' the show-task button always starts hidden.
            If _ownerId < 50000 Then
                CheckGorevolustur.Enabled = False
            End If
            CmdGoreviGoster.Visible = CheckGorevolustur.Checked

        Catch ex As Exception
            BuHataKaydet(ex)
        End Try
    End Sub

End Class
