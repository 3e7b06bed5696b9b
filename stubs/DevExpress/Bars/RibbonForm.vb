' Stands in for DevExpress.XtraBars.Ribbon.RibbonForm (DevExpress): a form that holds a ribbon.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Public Property Ribbon As RibbonControl
    End Class
End Namespace
