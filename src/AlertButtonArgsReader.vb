Friend NotInheritable Class AlertButtonArgsReader
    Public Shared Function Invoke(e As DevExpress.XtraBars.Alerter.AlertButtonClickEventArgs) As String
        Return e.ButtonName
    End Function
End Class
