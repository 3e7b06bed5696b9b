' Data contract BetonFirma of the mobile service (wire name Entity/BetonFirma), written from its callers.
Namespace Global.SelroTor
Partial Public Class ServisYapDenMobil

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="BetonFirma")>
    Public Class BetonFirma
        Inherits BaseSecurityEntity

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Adi As String

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property IlId As Long
    End Class
End Class
End Namespace
