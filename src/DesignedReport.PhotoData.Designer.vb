Partial Public NotInheritable Class DesignedReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents FotoDataSet As Global.SelroTor.DataSetFoto
    Friend WithEvents FotoTableAdapter As ViewPhotoTableAdapter
End Class
