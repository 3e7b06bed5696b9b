Friend NotInheritable Class BetonFirmaArrayHelper
    Public Shared Function GetLength(items As Global.SelroTor.ServisYapDenMobil.BetonFirma()) As Integer
        Return items.Length
    End Function
End Class
