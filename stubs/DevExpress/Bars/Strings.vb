' Stands in for DevExpress.XtraBars.Strings (DevExpress): the texts of a BarListItem.
Namespace DevExpress.XtraBars
    Public Class Strings
        Inherits System.Collections.Specialized.StringCollection
    End Class
End Namespace
