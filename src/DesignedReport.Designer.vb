Partial Class DesignedReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Try
            Me._components = New System.ComponentModel.Container()
            Dim MsSqlConnectionParameters1 As DevExpress.DataAccess.ConnectionParameters.MsSqlConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.MsSqlConnectionParameters()
            Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
            Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
            Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
            Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
            Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
            Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
            Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
            Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
            Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
            Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
            Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
            Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
            Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
            Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
            Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
            Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
            Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
            Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DesignedReport))
            Me.DetailBand1 = New DevExpress.XtraReports.UI.DetailBand()
            Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
            Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
            Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrPictureBox5 = New DevExpress.XtraReports.UI.XRPictureBox()
            Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
            Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
            Me.PageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
            Me.PageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
            Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me._components)
            Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
            Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
            Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
            Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
            Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
            Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
            Me.xrMyOdemeSummary = New DevExpress.XtraReports.UI.XRPanel()
            Me.xrTbOdemeKalemler = New DevExpress.XtraReports.UI.XRTable()
            Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
            Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
            Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
            Me.xrLbOdemeToplam = New DevExpress.XtraReports.UI.XRLabel()
            Me.TitleStyle = New DevExpress.XtraReports.UI.XRControlStyle()
            Me.GroupCaptionStyle = New DevExpress.XtraReports.UI.XRControlStyle()
            Me.GroupDataStyle = New DevExpress.XtraReports.UI.XRControlStyle()
            Me.DetailCaptionStyle = New DevExpress.XtraReports.UI.XRControlStyle()
            Me.DetailDataStyle = New DevExpress.XtraReports.UI.XRControlStyle()
            Me.DetailDataOddStyle = New DevExpress.XtraReports.UI.XRControlStyle()
            Me.DetailCaptionBackgroundStyle = New DevExpress.XtraReports.UI.XRControlStyle()
            Me.PageInfoStyle = New DevExpress.XtraReports.UI.XRControlStyle()
            Me.DataSetFoto1 = New SelroTor.DataSetFoto()
            Me.ViewPhotoTableAdapter1 = New ViewPhotoTableAdapter()
            CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.xrTbOdemeKalemler, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DataSetFoto1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'DetailBand1
            '
            Me.DetailBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
            Me.DetailBand1.HeightF = 25.0!
            Me.DetailBand1.Name = "DetailBand1"
            Me.DetailBand1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
            Me.DetailBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
            '
            'XrTable2
            '
            Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.XrTable2.Name = "XrTable2"
            Me.XrTable2.OddStyleName = "DetailDataOddStyle"
            Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
            Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
            Me.XrTable2.SizeF = New System.Drawing.SizeF(665.0!, 25.0!)
            '
            'XrTableRow2
            '
            Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell3, Me.XrTableCell6, Me.XrTableCell8})
            Me.XrTableRow2.Name = "XrTableRow2"
            Me.XrTableRow2.Weight = 1.0R
            '
            'XrTableCell7
            '
            Me.XrTableCell7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[INTERNAL_REFNO]")})
            Me.XrTableCell7.Multiline = True
            Me.XrTableCell7.Name = "XrTableCell7"
            Me.XrTableCell7.StyleName = "DetailDataStyle"
            Me.XrTableCell7.StylePriority.UseTextAlignment = False
            Me.XrTableCell7.Text = "XrTableCell7"
            Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            Me.XrTableCell7.Weight = 0.49286811573677325R
            '
            'XrTableCell3
            '
            Me.XrTableCell3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "FormatString('{0:MM.yy}', [OKUNACAK_DATE])")})
            Me.XrTableCell3.Multiline = True
            Me.XrTableCell3.Name = "XrTableCell3"
            Me.XrTableCell3.StyleName = "DetailDataStyle"
            Me.XrTableCell3.Text = "XrTableCell3"
            Me.XrTableCell3.Weight = 1.156672368051174R
            '
            'XrTableCell6
            '
            Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox5})
            Me.XrTableCell6.Multiline = True
            Me.XrTableCell6.Name = "XrTableCell6"
            Me.XrTableCell6.StyleName = "DetailDataStyle"
            Me.XrTableCell6.Text = "XrTableCell6"
            Me.XrTableCell6.Weight = 0.9897774793964629R
            '
            'XrPictureBox5
            '
            Me.XrPictureBox5.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Both
            Me.XrPictureBox5.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
            Me.XrPictureBox5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Image", "[BINARYDATA]")})
            Me.XrPictureBox5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.XrPictureBox5.Name = "XrPictureBox5"
            Me.XrPictureBox5.SizeF = New System.Drawing.SizeF(53.67743!, 25.0!)
            Me.XrPictureBox5.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
            '
            'XrTableCell8
            '
            Me.XrTableCell8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SERVISNo]")})
            Me.XrTableCell8.Multiline = True
            Me.XrTableCell8.Name = "XrTableCell8"
            Me.XrTableCell8.StyleName = "DetailDataStyle"
            Me.XrTableCell8.Text = "XrTableCell8"
            Me.XrTableCell8.Weight = 1.3609427761128975R
            '
            'TopMargin
            '
            Me.TopMargin.Name = "TopMargin"
            Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
            Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
            '
            'BottomMargin
            '
            Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.PageInfo1, Me.PageInfo2})
            Me.BottomMargin.Name = "BottomMargin"
            Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
            Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
            '
            'PageInfo1
            '
            Me.PageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.PageInfo1.Name = "PageInfo1"
            Me.PageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.PageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
            Me.PageInfo1.SizeF = New System.Drawing.SizeF(215.0!, 20.0!)
            Me.PageInfo1.StyleName = "PageInfoStyle"
            '
            'PageInfo2
            '
            Me.PageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(425.0!, 0.0!)
            Me.PageInfo2.Name = "PageInfo2"
            Me.PageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.PageInfo2.SizeF = New System.Drawing.SizeF(240.0!, 20.0!)
            Me.PageInfo2.StyleName = "PageInfoStyle"
            Me.PageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            Me.PageInfo2.TextFormatString = "Sayfa {0} / {1}"
            '
            'SqlDataSource1
            '
            Me.SqlDataSource1.ConnectionName = "DURU_DB_Connection"
            MsSqlConnectionParameters1.AuthorizationType = DevExpress.DataAccess.ConnectionParameters.MsSqlAuthorizationType.SqlServer
            MsSqlConnectionParameters1.DatabaseName = "DURU_DB"
            MsSqlConnectionParameters1.ServerName = "dbserver.example\SQLEXPRESS"
            Me.SqlDataSource1.ConnectionParameters = MsSqlConnectionParameters1
            Me.SqlDataSource1.Name = "SqlDataSource1"
            ColumnExpression1.ColumnName = "INTERNAL_REFNO"
            Table1.Name = "TBL_SERVISFORMLARIMAS"
            ColumnExpression1.Table = Table1
            Column1.Expression = ColumnExpression1
            ColumnExpression2.ColumnName = "KOD"
            ColumnExpression2.Table = Table1
            Column2.Expression = ColumnExpression2
            ColumnExpression3.ColumnName = "ACIKLAMA"
            ColumnExpression3.Table = Table1
            Column3.Expression = ColumnExpression3
            ColumnExpression4.ColumnName = "OKUNACAK_ZAMAN"
            ColumnExpression4.Table = Table1
            Column4.Expression = ColumnExpression4
            ColumnExpression5.ColumnName = "OKUNACAK_DATE"
            ColumnExpression5.Table = Table1
            Column5.Expression = ColumnExpression5
            ColumnExpression6.ColumnName = "SERVISNo"
            ColumnExpression6.Table = Table1
            Column6.Expression = ColumnExpression6
            ColumnExpression7.ColumnName = "BINARYDATA"
            ColumnExpression7.Table = Table1
            Column7.Expression = ColumnExpression7
            ColumnExpression8.ColumnName = "ZAMAN"
            ColumnExpression8.Table = Table1
            Column8.Expression = ColumnExpression8
            SelectQuery1.Columns.Add(Column1)
            SelectQuery1.Columns.Add(Column2)
            SelectQuery1.Columns.Add(Column3)
            SelectQuery1.Columns.Add(Column4)
            SelectQuery1.Columns.Add(Column5)
            SelectQuery1.Columns.Add(Column6)
            SelectQuery1.Columns.Add(Column7)
            SelectQuery1.Columns.Add(Column8)
            SelectQuery1.Name = "TBL_SERVISFORMLARIMAS"
            SelectQuery1.Tables.Add(Table1)
            Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
            Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
            '
            'ReportHeader
            '
            Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
            Me.ReportHeader.HeightF = 35.0!
            Me.ReportHeader.Name = "ReportHeader"
            '
            'XrLabel1
            '
            Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.XrLabel1.Multiline = True
            Me.XrLabel1.Name = "XrLabel1"
            Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.XrLabel1.SizeF = New System.Drawing.SizeF(184.0!, 23.0!)
            Me.XrLabel1.StyleName = "TitleStyle"
            Me.XrLabel1.Text = "XrLabel1"
            '
            'GroupHeader1
            '
            Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
            Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("KOD", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
            Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
            Me.GroupHeader1.HeightF = 25.0!
            Me.GroupHeader1.Level = 1
            Me.GroupHeader1.Name = "GroupHeader1"
            '
            'XrTable1
            '
            Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.XrTable1.Name = "XrTable1"
            Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
            Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
            Me.XrTable1.SizeF = New System.Drawing.SizeF(665.0!, 25.0!)
            '
            'XrTableRow1
            '
            Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell4})
            Me.XrTableRow1.Name = "XrTableRow1"
            Me.XrTableRow1.Weight = 1.0R
            '
            'XrTableCell2
            '
            Me.XrTableCell2.Multiline = True
            Me.XrTableCell2.Name = "XrTableCell2"
            Me.XrTableCell2.StyleName = "GroupCaptionStyle"
            Me.XrTableCell2.Text = "XrTableCell2"
            Me.XrTableCell2.Weight = 0.49286811573677325R
            '
            'XrTableCell4
            '
            Me.XrTableCell4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ACIKLAMA]")})
            Me.XrTableCell4.Multiline = True
            Me.XrTableCell4.Name = "XrTableCell4"
            Me.XrTableCell4.StyleName = "GroupDataStyle"
            Me.XrTableCell4.Text = "XrTableCell4"
            Me.XrTableCell4.Weight = 2.5470318842632266R
            '
            'GroupHeader2
            '
            Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrMyOdemeSummary})
            Me.GroupHeader2.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
            Me.GroupHeader2.HeightF = 25.0!
            Me.GroupHeader2.Level = 0
            Me.GroupHeader2.Name = "GroupHeader2"
            '
            'xrMyOdemeSummary
            '
            Me.xrMyOdemeSummary.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrTbOdemeKalemler})
            Me.xrMyOdemeSummary.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.xrMyOdemeSummary.Name = "xrMyOdemeSummary"
            Me.xrMyOdemeSummary.SizeF = New System.Drawing.SizeF(665.0!, 25.0!)
            Me.xrMyOdemeSummary.StyleName = "DetailCaptionBackgroundStyle"
            '
            'xrTbOdemeKalemler
            '
            Me.xrTbOdemeKalemler.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
            Me.xrTbOdemeKalemler.Name = "xrTbOdemeKalemler"
            Me.xrTbOdemeKalemler.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
            Me.xrTbOdemeKalemler.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
            Me.xrTbOdemeKalemler.SizeF = New System.Drawing.SizeF(665.0!, 25.0!)
            '
            'XrTableRow3
            '
            Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12})
            Me.XrTableRow3.Name = "XrTableRow3"
            Me.XrTableRow3.Weight = 1.0R
            '
            'XrTableCell9
            '
            Me.XrTableCell9.Multiline = True
            Me.XrTableCell9.Name = "XrTableCell9"
            Me.XrTableCell9.StyleName = "DetailCaptionStyle"
            Me.XrTableCell9.StylePriority.UseTextAlignment = False
            Me.XrTableCell9.Text = "INTERNAL_REFNO"
            Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            Me.XrTableCell9.Weight = 0.39521204561507228R
            '
            'XrTableCell10
            '
            Me.XrTableCell10.Multiline = True
            Me.XrTableCell10.Name = "XrTableCell10"
            Me.XrTableCell10.StyleName = "DetailCaptionStyle"
            Me.XrTableCell10.Text = "XrTableCell10"
            Me.XrTableCell10.Weight = 0.80806355718029363R
            '
            'XrTableCell11
            '
            Me.XrTableCell11.Multiline = True
            Me.XrTableCell11.Name = "XrTableCell11"
            Me.XrTableCell11.StyleName = "DetailCaptionStyle"
            Me.XrTableCell11.Text = "OKUNACAK_ZAMAN"
            Me.XrTableCell11.Weight = 1.0019121538828228R
            '
            'XrTableCell12
            '
            Me.XrTableCell12.Multiline = True
            Me.XrTableCell12.Name = "XrTableCell12"
            Me.XrTableCell12.StyleName = "DetailCaptionStyle"
            Me.XrTableCell12.Text = "SERVISNo"
            Me.XrTableCell12.Weight = 1.0R
            '
            'GroupFooter1
            '
            Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrLbOdemeToplam})
            Me.GroupFooter1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
            Me.GroupFooter1.HeightF = 23.0!
            Me.GroupFooter1.Name = "GroupFooter1"
            '
            'xrLbOdemeToplam
            '
            Me.xrLbOdemeToplam.Borders = DevExpress.XtraPrinting.BorderSide.Top
            Me.xrLbOdemeToplam.LocationFloat = New DevExpress.Utils.PointFloat(584.5905!, 0.0!)
            Me.xrLbOdemeToplam.Multiline = True
            Me.xrLbOdemeToplam.Name = "xrLbOdemeToplam"
            Me.xrLbOdemeToplam.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
            Me.xrLbOdemeToplam.SizeF = New System.Drawing.SizeF(80.4095!, 20.0!)
            Me.xrLbOdemeToplam.StyleName = "GroupCaptionStyle"
            Me.xrLbOdemeToplam.StylePriority.UseBorders = False
            '
            'TitleStyle
            '
            Me.TitleStyle.BackColor = System.Drawing.Color.Transparent
            Me.TitleStyle.BorderColor = System.Drawing.Color.Black
            Me.TitleStyle.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.TitleStyle.BorderWidth = 1.0!
            Me.TitleStyle.Font = New System.Drawing.Font("Tahoma", 14.25!)
            Me.TitleStyle.ForeColor = System.Drawing.Color.FromArgb(75, 75, 75)
            Me.TitleStyle.Name = "TitleStyle"
            '
            'GroupCaptionStyle
            '
            Me.GroupCaptionStyle.BackColor = System.Drawing.Color.FromArgb(228, 228, 228)
            Me.GroupCaptionStyle.BorderColor = System.Drawing.Color.White
            Me.GroupCaptionStyle.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            Me.GroupCaptionStyle.BorderWidth = 2.0!
            Me.GroupCaptionStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.GroupCaptionStyle.ForeColor = System.Drawing.Color.FromArgb(75, 75, 75)
            Me.GroupCaptionStyle.Name = "GroupCaptionStyle"
            Me.GroupCaptionStyle.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
            Me.GroupCaptionStyle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            '
            'GroupDataStyle
            '
            Me.GroupDataStyle.BackColor = System.Drawing.Color.FromArgb(92, 92, 92)
            Me.GroupDataStyle.BorderColor = System.Drawing.Color.White
            Me.GroupDataStyle.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            Me.GroupDataStyle.BorderWidth = 2.0!
            Me.GroupDataStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.GroupDataStyle.ForeColor = System.Drawing.Color.White
            Me.GroupDataStyle.Name = "GroupDataStyle"
            Me.GroupDataStyle.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
            Me.GroupDataStyle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            '
            'DetailCaptionStyle
            '
            Me.DetailCaptionStyle.BackColor = System.Drawing.Color.Transparent
            Me.DetailCaptionStyle.BorderColor = System.Drawing.Color.Transparent
            Me.DetailCaptionStyle.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.DetailCaptionStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.DetailCaptionStyle.ForeColor = System.Drawing.Color.FromArgb(75, 75, 75)
            Me.DetailCaptionStyle.Name = "DetailCaptionStyle"
            Me.DetailCaptionStyle.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
            Me.DetailCaptionStyle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            '
            'DetailDataStyle
            '
            Me.DetailDataStyle.Font = New System.Drawing.Font("Tahoma", 8.25!)
            Me.DetailDataStyle.ForeColor = System.Drawing.Color.Black
            Me.DetailDataStyle.Name = "DetailDataStyle"
            Me.DetailDataStyle.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
            Me.DetailDataStyle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            '
            'DetailDataOddStyle
            '
            Me.DetailDataOddStyle.BackColor = System.Drawing.Color.FromArgb(243, 245, 248)
            Me.DetailDataOddStyle.BorderColor = System.Drawing.Color.Transparent
            Me.DetailDataOddStyle.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.DetailDataOddStyle.BorderWidth = 1.0!
            Me.DetailDataOddStyle.Font = New System.Drawing.Font("Tahoma", 8.25!)
            Me.DetailDataOddStyle.ForeColor = System.Drawing.Color.Black
            Me.DetailDataOddStyle.Name = "DetailDataOddStyle"
            Me.DetailDataOddStyle.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
            Me.DetailDataOddStyle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            '
            'DetailCaptionBackgroundStyle
            '
            Me.DetailCaptionBackgroundStyle.BackColor = System.Drawing.Color.Transparent
            Me.DetailCaptionBackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(206, 206, 206)
            Me.DetailCaptionBackgroundStyle.Borders = DevExpress.XtraPrinting.BorderSide.Top
            Me.DetailCaptionBackgroundStyle.BorderWidth = 2.0!
            Me.DetailCaptionBackgroundStyle.Name = "DetailCaptionBackgroundStyle"
            '
            'PageInfoStyle
            '
            Me.PageInfoStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
            Me.PageInfoStyle.ForeColor = System.Drawing.Color.FromArgb(75, 75, 75)
            Me.PageInfoStyle.Name = "PageInfoStyle"
            Me.PageInfoStyle.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
            '
            'DataSetFoto1
            '
            Me.DataSetFoto1.DataSetName = "DataSetFoto"
            Me.DataSetFoto1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            '
            'ViewPhotoTableAdapter1
            '
            Me.ViewPhotoTableAdapter1.ClearBeforeFill = True
            '
            'DesignedReport
            '
            Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.DetailBand1, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
            Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1, Me.DataSetFoto1})
            Me.DataAdapter = Me.ViewPhotoTableAdapter1
            Me.DataMember = "TBL_SERVISFORMLARIMAS"
            Me.DataSource = Me.DataSetFoto1
            Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.TitleStyle, Me.GroupCaptionStyle, Me.GroupDataStyle, Me.DetailCaptionStyle, Me.DetailDataStyle, Me.DetailDataOddStyle, Me.DetailCaptionBackgroundStyle, Me.PageInfoStyle})
            Me.Version = "18.1"
            CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.xrTbOdemeKalemler, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DataSetFoto1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
            Me._detailBand = Me.DetailBand1
            Me._topMarginBand = Me.TopMargin
            Me._bottomMarginBand = Me.BottomMargin
            Me._detailTable = Me.XrTable2
            Me._detailTableRow = Me.XrTableRow2
            Me._detailCell10 = Me.XrTableCell7
            Me._detailCell11 = Me.XrTableCell3
            Me._detailCell12 = Me.XrTableCell6
            Me._photoPictureBox = Me.XrPictureBox5
            Me._detailCell14 = Me.XrTableCell8
            Me._sqlDataSource = Me.SqlDataSource1
            Me._reportHeaderBand = Me.ReportHeader
            Me._titleLabel = Me.XrLabel1
            Me._groupHeaderBand = Me.GroupHeader1
            Me._groupTable = Me.XrTable1
            Me._groupTableRow = Me.XrTableRow1
            Me._groupCell1 = Me.XrTableCell2
            Me._groupCell2 = Me.XrTableCell4
            Me._secondGroupHeaderBand = Me.GroupHeader2
            Me._panel = Me.xrMyOdemeSummary
            Me._panelTable = Me.xrTbOdemeKalemler
            Me._panelTableRow = Me.XrTableRow3
            Me._panelCell3 = Me.XrTableCell9
            Me._panelCell4 = Me.XrTableCell10
            Me._panelCell5 = Me.XrTableCell11
            Me._panelCell7 = Me.XrTableCell12
            Me._groupFooterBand = Me.GroupFooter1
            Me._footerLabel = Me.xrLbOdemeToplam
            Me._fotoDataSet = Me.DataSetFoto1
            Me._fotoTableAdapter = Me.ViewPhotoTableAdapter1

        Catch ex As Exception

            Throw
        End Try

    End Sub

    Friend WithEvents DetailBand1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPictureBox5 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents PageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents xrMyOdemeSummary As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents xrTbOdemeKalemler As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents xrLbOdemeToplam As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TitleStyle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents GroupCaptionStyle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents GroupDataStyle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DetailCaptionStyle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DetailDataStyle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DetailDataOddStyle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DetailCaptionBackgroundStyle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents PageInfoStyle As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DataSetFoto1 As SelroTor.DataSetFoto
    Friend WithEvents ViewPhotoTableAdapter1 As ViewPhotoTableAdapter
End Class
