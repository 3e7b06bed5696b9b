Imports DevExpress.XtraBars

Friend NotInheritable Class TextSetter
    Friend Shared Sub Apply(item As BarEditItem, text As String)
        item.EditValue = text
    End Sub
    Friend Shared Sub SetText(item As BarEditItem, text As String)
        item.EditValue = text
    End Sub
    Friend Shared Sub SetText(icon As NotifyIcon, text As String)
        icon.BalloonTipText = text
    End Sub
    Friend Shared Sub SetValue(icon As NotifyIcon, text As String)
        icon.BalloonTipText = text
    End Sub
End Class
