Friend NotInheritable Class PopupSettings
    Public Shared Function Invoke(item As DevExpress.XtraBars.BarListItem) As DevExpress.XtraBars.Strings
        Return item.Strings
    End Function
    Public Shared Function GetItems(item As DevExpress.XtraBars.BarListItem) As DevExpress.XtraBars.Strings
        Return item.Strings
    End Function
End Class
