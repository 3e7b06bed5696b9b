Friend NotInheritable Class InstanceHolder752
    Public Shared Function GetPage(e As DevExpress.XtraTab.TabPageChangingEventArgs) As DevExpress.XtraTab.XtraTabPage
        Return e.Page
    End Function
    Public Shared Function Invoke(e As DevExpress.XtraTab.TabPageChangingEventArgs) As DevExpress.XtraTab.XtraTabPage
        Return e.Page
    End Function
End Class
