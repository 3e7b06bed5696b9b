' Data contract SantiyeRehber of the mobile service (wire name Entity/SantiyeRehber), written from its callers.
Namespace Global.SelroTor
Partial Public Class ServisYapDenMobil

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="SantiyeRehber")>
    Public Class SantiyeRehber
        Inherits BaseSecurityEntity

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property AdiSoyadi As String

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property SantiyeId As Long

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Telefon1 As String

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Telefon2 As String

        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Unvan As String
    End Class
End Class
End Namespace
