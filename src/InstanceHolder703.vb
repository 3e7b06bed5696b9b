Friend NotInheritable Class InstanceHolder703
    Public Shared Function Invoke(info As DevExpress.XtraBars.Alerter.AlertInfo) As Object
        Return info.Tag
    End Function
End Class
