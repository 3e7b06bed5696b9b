' Stands in for DevExpress: DevExpress.XtraEditors.SplitterControl, a Splitter.
Namespace DevExpress.XtraEditors
    Public Class SplitterControl
        Inherits Splitter
    End Class
End Namespace
