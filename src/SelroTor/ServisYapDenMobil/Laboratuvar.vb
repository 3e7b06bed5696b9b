' Data contract Laboratuvar of the mobile service (wire name Entity/Laboratuvar), written from its callers.
Namespace Global.SelroTor
Partial Public Class ServisYapDenMobil

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="Laboratuvar")>
    Public Class Laboratuvar
        Inherits BaseSecurityEntity

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Adi As String

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property IlId As Long
    End Class
End Class
End Namespace
