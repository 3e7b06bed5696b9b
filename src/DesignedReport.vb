' Declares a DevExpress XtraReport whose bands, tables, cells, picture box, labels, panel and data
' components are held in WithEvents fields so handlers can attach to them. Construction runs
' InitializeComponent and then loads the ViewYdsDataFoto table of the DataSetFoto field through
' the ViewPhotoTableAdapter field. Dispose releases the _components container only on an explicit
' dispose, then always defers to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DesignedReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Band fields are the report's layout sections: detail, margins, report header, two group
    ''' headers and a group footer.
    ''' </summary>
    Friend WithEvents _detailBand As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents _topMarginBand As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents _bottomMarginBand As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents _detailTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents _detailTableRow As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents _detailCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _detailCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _detailCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _photoPictureBox As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents _detailCell14 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The SQL data source sits alongside the typed dataset and table adapter below, which are
    ''' filled separately in the constructor.
    ''' </summary>
    Friend WithEvents _sqlDataSource As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents _reportHeaderBand As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents _titleLabel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents _groupHeaderBand As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents _groupTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents _groupTableRow As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents _groupCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _groupCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _secondGroupHeaderBand As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents _panel As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents _panelTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents _panelTableRow As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents _panelCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _panelCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _panelCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _panelCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents _groupFooterBand As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents _footerLabel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents _fotoDataSet As SelroTor.DataSetFoto
    Friend WithEvents _fotoTableAdapter As ViewPhotoTableAdapter

    ''' <summary>
    ''' Fill must come after InitializeComponent, because it reads the adapter and dataset fields.
    ''' </summary>
    Public Sub New(value As Int32)
        MyBase.New()
        InitializeComponent()
        ' Fill loads rows into the ViewYdsDataFoto table and returns how many rows it added.
        Dim rowCount = _fotoTableAdapter.Fill(Me._fotoDataSet.ViewYdsDataFoto)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone; _components may also be Nothing.
            If disposing AndAlso (Not _components Is Nothing) Then
                _components.Dispose()
            End If
            ' The base report is disposed whether or not _components existed.
            MyBase.Dispose(disposing)
        Catch ex As Exception
            Throw
        End Try

    End Sub

End Class
