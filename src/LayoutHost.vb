Friend NotInheritable Class LayoutHost
    Public Shared Function Invoke(link As DevExpress.XtraBars.BarItemLink) As String
        Return link.Caption
    End Function
End Class
