Friend NotInheritable Class OrchidHolder
    Public Shared Sub Apply(control As DevExpress.XtraBars.BarDockControl, value As Boolean)
        control.CausesValidation = value
    End Sub
End Class
