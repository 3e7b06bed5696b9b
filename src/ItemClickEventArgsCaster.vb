Friend NotInheritable Class ItemClickEventArgsCaster
    Public Shared Function Cast(e As EventArgs) As DevExpress.XtraBars.ItemClickEventArgs
        Return CType(e, DevExpress.XtraBars.ItemClickEventArgs)
    End Function
End Class
