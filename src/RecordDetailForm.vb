' Detail of one YIBF_BILGILERI row (SIRA_NO in Tag), read from the firm database that BuildingInfoForm set in ExportContext.AktifBaglanti.
Public Class RecordDetailForm
    Inherits DevExpress.XtraEditors.XtraForm
    Friend WithEvents RecordGrid As New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "YIBF_BILGILERI"
        Controls.Add(RecordGrid)
    End Sub

    Private Sub RecordDetailForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Read as BuildingInfoForm's search reads each firm: through QueryTable with the OLE DB kind, which reads through the OLE DB provider (its parameters are positional: ?).
        RecordGrid.DataSource = AppStartup.QueryTable("Select * From YIBF_BILGILERI Where SIRA_NO=?", CommandKind.DbConnection.OleDb, ExportContext.AktifBaglanti, 0, {"@SIRA_NO", Val(Tag)})
    End Sub
End Class
