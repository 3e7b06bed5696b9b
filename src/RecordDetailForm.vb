' Detail of one YIBF_BILGILERI row (SIRA_NO in Tag) in the active firm database, opened from BuildingInfoForm.
Imports System.Data.OleDb

Public Class RecordDetailForm
    Inherits DevExpress.XtraEditors.XtraForm
    Friend WithEvents RecordGrid As New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "YIBF_BILGILERI"
        Controls.Add(RecordGrid)
    End Sub

    Private Sub RecordDetailForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Tablo As New DataTable
        Using Baglanti As New OleDbConnection(ExportContext.AktifBaglanti), Komut As New OleDbCommand("Select * From YIBF_BILGILERI Where SIRA_NO=?", Baglanti)
            Komut.Parameters.AddWithValue("SIRA_NO", Val(Tag))
            Call New OleDbDataAdapter(Komut).Fill(Tablo)
        End Using
        RecordGrid.DataSource = Tablo
    End Sub
End Class
