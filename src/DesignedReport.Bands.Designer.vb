Partial Public NotInheritable Class DesignedReport
  Inherits DevExpress.XtraReports.UI.XtraReport

  Friend WithEvents DetailBand As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents HeaderTable As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents HeaderRow As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents HeaderCell1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents HeaderCell2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents HeaderCell3 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents LogoPicture As DevExpress.XtraReports.UI.XRPictureBox
  Friend WithEvents HeaderCell4 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents PageNumber As DevExpress.XtraReports.UI.XRPageInfo
  Friend WithEvents PageDate As DevExpress.XtraReports.UI.XRPageInfo
  Friend WithEvents MainDataSource As DevExpress.DataAccess.Sql.SqlDataSource
  Friend WithEvents TitleLabel As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents GroupHeader As DevExpress.XtraReports.UI.GroupHeaderBand
  Friend WithEvents GroupTable As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents GroupRow As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents GroupCell1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents GroupCell2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents SecondGroupHeader As DevExpress.XtraReports.UI.GroupHeaderBand
  Friend WithEvents ContentPanel As DevExpress.XtraReports.UI.XRPanel
  Friend WithEvents ContentTable As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents ContentRow As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents ContentCell1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents ContentCell2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents ContentCell3 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents ContentCell4 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents GroupFooter As DevExpress.XtraReports.UI.GroupFooterBand
  Friend WithEvents FooterLabel As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents AppearanceStyle As DevExpress.XtraReports.UI.XRControlStyle
End Class
