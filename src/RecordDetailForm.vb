' Detail of one YIBF_BILGILERI row (SIRA_NO in Tag), read from the firm database that BuildingInfoForm set in ExportContext.AktifBaglanti.
Public Class RecordDetailForm
    Inherits DevExpress.XtraEditors.XtraForm
    Friend WithEvents RecordGrid As New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "YIBF_BILGILERI"
        Controls.Add(RecordGrid)
    End Sub

    Private Sub RecordDetailForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Read as BuildingInfoForm's search reads each firm: through QueryTable with the OLE DB kind, which adds the provider.
        RecordGrid.DataSource = AppStartup.QueryTable("Select * From YIBF_BILGILERI Where SIRA_NO=" & Val(Tag), CommandKind.DbConnection.OleDb, ExportContext.AktifBaglanti, 0)
    End Sub
End Class
