' Declares the client-side contracts for two remote services and three enums that travel in their
' messages. IServerService holds paired operations for saving, updating, deleting, listing and
' marking records. ICommonServices offers a time query and a reachability check. Each operation is
' declared twice: one form returns its result directly, and one returns a Task of the same result.
' Both forms carry the same Action and ReplyAction, so the channel treats them as one wire
' operation. Callers reach these interfaces through a WCF channel or client proxy, and the
' serializer turns parameter names, parameter order and enum member names into the message body,
' so all three matter to the service.
Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil
    
    ''' <summary>
    ''' ConfigurationName is the contract name that an endpoint in the application configuration
    ''' must give. It is not the full .NET name of this interface, so renaming the interface or its
    ''' namespace leaves configuration intact, but changing this string breaks the endpoint lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServisYapDenMobil.IServerService")>  _
    Public Interface IServerService
        
        ''' <summary>
        ''' The two leading strings appear again on most operations in this contract, 25 of the 37.
        ''' Each call receives them as its own parameters instead of relying on an earlier call, so
        ''' there is no ordering requirement such as calling FirmaDogrula first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaDogrula", ReplyAction:="http://tempuri.org/IServerService/FirmaDogrulaResponse")>  _
        Function FirmaDogrula(ByVal kullaniciAdi As String, ByVal sifre As String) As Sonuc
        
        ''' <summary>
        ''' This is the Task-returning twin of the operation above. Both describe one message, so
        ''' any parameter added, renamed or reordered on one must be changed identically on the
        ''' other, and the two Action strings must stay equal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaDogrula", ReplyAction:="http://tempuri.org/IServerService/FirmaDogrulaResponse")>  _
        Function FirmaDogrulaAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' Parameters become named elements in the request body, in declaration order. Renaming
        ''' yeniSifre or swapping it with sifre changes the message the service receives even though
        ''' the .NET signature still compiles for callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaSifreDegistir", ReplyAction:="http://tempuri.org/IServerService/FirmaSifreDegistirResponse")>  _
        Function FirmaSifreDegistir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal yeniSifre As String) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaSifreDegistir", ReplyAction:="http://tempuri.org/IServerService/FirmaSifreDegistirResponse")>  _
        Function FirmaSifreDegistirAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal yeniSifre As String) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' This call, FirmaHakedisleriSil and FirmaEslemeDurumuSifirla take only the two leading
        ''' strings and no id. Nothing in the request narrows which records are affected beyond
        ''' those two values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaSantiyeleriSil", ReplyAction:="http://tempuri.org/IServerService/FirmaSantiyeleriSilResponse")>  _
        Function FirmaSantiyeleriSil(ByVal kullaniciAdi As String, ByVal sifre As String) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaSantiyeleriSil", ReplyAction:="http://tempuri.org/IServerService/FirmaSantiyeleriSilResponse")>  _
        Function FirmaSantiyeleriSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of Sonuc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaHakedisleriSil", ReplyAction:="http://tempuri.org/IServerService/FirmaHakedisleriSilResponse")>  _
        Function FirmaHakedisleriSil(ByVal kullaniciAdi As String, ByVal sifre As String) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaHakedisleriSil", ReplyAction:="http://tempuri.org/IServerService/FirmaHakedisleriSilResponse")>  _
        Function FirmaHakedisleriSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of Sonuc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaEslemeDurumuSifirla", ReplyAction:="http://tempuri.org/IServerService/FirmaEslemeDurumuSifirlaResponse")>  _
        Function FirmaEslemeDurumuSifirla(ByVal kullaniciAdi As String, ByVal sifre As String) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaEslemeDurumuSifirla", ReplyAction:="http://tempuri.org/IServerService/FirmaEslemeDurumuSifirlaResponse")>  _
        Function FirmaEslemeDurumuSifirlaAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' This call returns SonucOflong rather than Sonuc. The same split runs through the entity
        ''' calls: seven of the eight Kaydet operations return SonucOflong, and every Guncelle
        ''' operation returns Sonuc.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciKaydet", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciKaydetResponse")>  _
        Function FirmaKullaniciKaydet(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String, ByVal yetki As String) As SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciKaydet", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciKaydetResponse")>  _
        Function FirmaKullaniciKaydetAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String, ByVal yetki As String) As System.Threading.Tasks.Task(Of SonucOflong)
        
        ''' <summary>
        ''' The numeric parameter here is named mobilKullaniciId, while the other Sil calls use id.
        ''' Since the name is the element name on the wire, the two spellings cannot be unified on
        ''' this side alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciSil", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciSilResponse")>  _
        Function FirmaKullaniciSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciId As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciSil", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciSilResponse")>  _
        Function FirmaKullaniciSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciId As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' Each List operation has its own array-bearing result type. A result from one List call
        ''' is therefore a different .NET type from another's, and code handling them cannot share a
        ''' single variable type without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciList", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciListResponse")>  _
        Function FirmaKullaniciList(ByVal kullaniciAdi As String, ByVal sifre As String) As SonucOfArrayOfFirmaKullaniciOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/FirmaKullaniciList", ReplyAction:="http://tempuri.org/IServerService/FirmaKullaniciListResponse")>  _
        Function FirmaKullaniciListAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of SonucOfArrayOfFirmaKullaniciOF0CRfDP)
        
        ''' <summary>
        ''' SantiyeKaydet is the first of twelve operations that take one object and no separate
        ''' string parameters. The request body is that object as its data contract serializes it,
        ''' so whatever the service needs must be carried in its members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeKaydetResponse")>  _
        Function SantiyeKaydet(ByVal santiye As Santiye) As SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeKaydetResponse")>  _
        Function SantiyeKaydetAsync(ByVal santiye As Santiye) As System.Threading.Tasks.Task(Of SonucOflong)
        
        ''' <summary>
        ''' This takes the same parameter type as SantiyeKaydet but returns Sonuc instead of
        ''' SonucOflong. Code that switches between saving and updating a Santiye must handle two
        ''' result types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeGuncelleResponse")>  _
        Function SantiyeGuncelle(ByVal santiye As Santiye) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeGuncelleResponse")>  _
        Function SantiyeGuncelleAsync(ByVal santiye As Santiye) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' The delete calls take the two strings plus an id As Long. A Long cannot be Nothing, so
        ''' an id variable that was never assigned is sent as 0 rather than being left out of the
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeSilResponse")>  _
        Function SantiyeSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeSilResponse")>  _
        Function SantiyeSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' This is the only operation in the contract that returns SonucOfstring. One id goes in
        ''' and a single string-typed result comes back, not an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeKonumuGetir", ReplyAction:="http://tempuri.org/IServerService/SantiyeKonumuGetirResponse")>  _
        Function SantiyeKonumuGetir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As SonucOfstring
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeKonumuGetir", ReplyAction:="http://tempuri.org/IServerService/SantiyeKonumuGetirResponse")>  _
        Function SantiyeKonumuGetirAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of SonucOfstring)
        
        ''' <summary>
        ''' Unlike the other seven Kaydet operations, this one returns Sonuc, so callers cannot
        ''' assume every save hands back a SonucOflong.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeTarihKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeTarihKaydetResponse")>  _
        Function SantiyeTarihKaydet(ByVal santiyeTarih As SantiyeTarih) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeTarihKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeTarihKaydetResponse")>  _
        Function SantiyeTarihKaydetAsync(ByVal santiyeTarih As SantiyeTarih) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' SantiyeNot follows the same set as Santiye: save with SonucOflong, update with Sonuc,
        ''' and delete by the two strings plus id. SantiyeNot adds a list call and a marking call
        ''' below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotKaydetResponse")>  _
        Function SantiyeNotKaydet(ByVal santiyeNot As SantiyeNot) As SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotKaydetResponse")>  _
        Function SantiyeNotKaydetAsync(ByVal santiyeNot As SantiyeNot) As System.Threading.Tasks.Task(Of SonucOflong)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotGuncelleResponse")>  _
        Function SantiyeNotGuncelle(ByVal santiyeNot As SantiyeNot) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotGuncelleResponse")>  _
        Function SantiyeNotGuncelleAsync(ByVal santiyeNot As SantiyeNot) As System.Threading.Tasks.Task(Of Sonuc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotSilResponse")>  _
        Function SantiyeNotSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotSilResponse")>  _
        Function SantiyeNotSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' santiyeId is Nullable(Of Long), unlike the plain Long ids elsewhere. Nothing is written
        ''' as a nil element and 0 as a number, so the two reach the service as different values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisSantiyeNotList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisSantiyeNotListResponse")>  _
        Function EslenmemisSantiyeNotList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As SonucOfArrayOfSantiyeNotOF0CRfDP
        
        ''' <summary>
        ''' The async form keeps the Nullable(Of Long) parameter. Changing it to Long on only one of
        ''' the pair would make the two forms disagree about the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisSantiyeNotList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisSantiyeNotListResponse")>  _
        Function EslenmemisSantiyeNotListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As System.Threading.Tasks.Task(Of SonucOfArrayOfSantiyeNotOF0CRfDP)
        
        ''' <summary>
        ''' Many ids go in a single request. An empty array and Nothing are both legal for this
        ''' parameter and serialize differently: the first as an element with no items, the second
        ''' as nil.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotlariEsle", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotlariEsleResponse")>  _
        Function SantiyeNotlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeNotlariEsle", ReplyAction:="http://tempuri.org/IServerService/SantiyeNotlariEsleResponse")>  _
        Function SantiyeNotlariEsleAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' Imalat has save, update and delete operations shaped like those for Santiye and
        ''' SantiyeNot, with the same result types for each kind of call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatKaydet", ReplyAction:="http://tempuri.org/IServerService/ImalatKaydetResponse")>  _
        Function ImalatKaydet(ByVal imalat As Imalat) As SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatKaydet", ReplyAction:="http://tempuri.org/IServerService/ImalatKaydetResponse")>  _
        Function ImalatKaydetAsync(ByVal imalat As Imalat) As System.Threading.Tasks.Task(Of SonucOflong)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatGuncelle", ReplyAction:="http://tempuri.org/IServerService/ImalatGuncelleResponse")>  _
        Function ImalatGuncelle(ByVal imalat As Imalat) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatGuncelle", ReplyAction:="http://tempuri.org/IServerService/ImalatGuncelleResponse")>  _
        Function ImalatGuncelleAsync(ByVal imalat As Imalat) As System.Threading.Tasks.Task(Of Sonuc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatSil", ReplyAction:="http://tempuri.org/IServerService/ImalatSilResponse")>  _
        Function ImalatSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatSil", ReplyAction:="http://tempuri.org/IServerService/ImalatSilResponse")>  _
        Function ImalatSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' This list call and ImalatlariEsle below mirror the SantiyeNot pair. One call takes an
        ''' optional santiyeId as Nullable(Of Long), and the other takes an array of Long ids.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisImalatList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisImalatListResponse")>  _
        Function EslenmemisImalatList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As SonucOfArrayOfImalatOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisImalatList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisImalatListResponse")>  _
        Function EslenmemisImalatListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As System.Threading.Tasks.Task(Of SonucOfArrayOfImalatOF0CRfDP)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatlariEsle", ReplyAction:="http://tempuri.org/IServerService/ImalatlariEsleResponse")>  _
        Function ImalatlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatlariEsle", ReplyAction:="http://tempuri.org/IServerService/ImalatlariEsleResponse")>  _
        Function ImalatlariEsleAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' ImalatFoto has save, delete, list and marking operations in this contract but no update
        ''' operation. The save returns SonucOflong like the other object-based saves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotoKaydet", ReplyAction:="http://tempuri.org/IServerService/ImalatFotoKaydetResponse")>  _
        Function ImalatFotoKaydet(ByVal imalatFoto As ImalatFoto) As SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotoKaydet", ReplyAction:="http://tempuri.org/IServerService/ImalatFotoKaydetResponse")>  _
        Function ImalatFotoKaydetAsync(ByVal imalatFoto As ImalatFoto) As System.Threading.Tasks.Task(Of SonucOflong)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotoSil", ReplyAction:="http://tempuri.org/IServerService/ImalatFotoSilResponse")>  _
        Function ImalatFotoSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotoSil", ReplyAction:="http://tempuri.org/IServerService/ImalatFotoSilResponse")>  _
        Function ImalatFotoSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' The list call has the same Nullable(Of Long) santiyeId parameter as the other Eslenmemis
        ''' list calls. It returns its own array-bearing result type for ImalatFoto.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisImalatFotoList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisImalatFotoListResponse")>  _
        Function EslenmemisImalatFotoList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As SonucOfArrayOfImalatFotoOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/EslenmemisImalatFotoList", ReplyAction:="http://tempuri.org/IServerService/EslenmemisImalatFotoListResponse")>  _
        Function EslenmemisImalatFotoListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As System.Threading.Tasks.Task(Of SonucOfArrayOfImalatFotoOF0CRfDP)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotolariEsle", ReplyAction:="http://tempuri.org/IServerService/ImalatFotolariEsleResponse")>  _
        Function ImalatFotolariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/ImalatFotolariEsle", ReplyAction:="http://tempuri.org/IServerService/ImalatFotolariEsleResponse")>  _
        Function ImalatFotolariEsleAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' Hakedis has save, update and delete operations in this contract, but no list or marking
        ''' operation like those for Imalat and SantiyeNot.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisKaydet", ReplyAction:="http://tempuri.org/IServerService/HakedisKaydetResponse")>  _
        Function HakedisKaydet(ByVal hakedis As Hakedis) As SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisKaydet", ReplyAction:="http://tempuri.org/IServerService/HakedisKaydetResponse")>  _
        Function HakedisKaydetAsync(ByVal hakedis As Hakedis) As System.Threading.Tasks.Task(Of SonucOflong)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisGuncelle", ReplyAction:="http://tempuri.org/IServerService/HakedisGuncelleResponse")>  _
        Function HakedisGuncelle(ByVal hakedis As Hakedis) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisGuncelle", ReplyAction:="http://tempuri.org/IServerService/HakedisGuncelleResponse")>  _
        Function HakedisGuncelleAsync(ByVal hakedis As Hakedis) As System.Threading.Tasks.Task(Of Sonuc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisSil", ReplyAction:="http://tempuri.org/IServerService/HakedisSilResponse")>  _
        Function HakedisSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/HakedisSil", ReplyAction:="http://tempuri.org/IServerService/HakedisSilResponse")>  _
        Function HakedisSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' The SantiyeRehber calls name their parameter rehber rather than after the type. The
        ''' request element follows this name, so it must stay as declared for the service to bind
        ''' it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberKaydetResponse")>  _
        Function SantiyeRehberKaydet(ByVal rehber As SantiyeRehber) As SonucOflong
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberKaydet", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberKaydetResponse")>  _
        Function SantiyeRehberKaydetAsync(ByVal rehber As SantiyeRehber) As System.Threading.Tasks.Task(Of SonucOflong)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberGuncelleResponse")>  _
        Function SantiyeRehberGuncelle(ByVal rehber As SantiyeRehber) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberGuncelle", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberGuncelleResponse")>  _
        Function SantiyeRehberGuncelleAsync(ByVal rehber As SantiyeRehber) As System.Threading.Tasks.Task(Of Sonuc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberSilResponse")>  _
        Function SantiyeRehberSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As Sonuc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SantiyeRehberSil", ReplyAction:="http://tempuri.org/IServerService/SantiyeRehberSilResponse")>  _
        Function SantiyeRehberSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of Sonuc)
        
        ''' <summary>
        ''' This takes only the two leading strings and returns the array result type for
        ''' SilinenKayit. Its name pairs it with SilinenKayitListSil below, which takes an array of
        ''' Long.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SilinenKayitList", ReplyAction:="http://tempuri.org/IServerService/SilinenKayitListResponse")>  _
        Function SilinenKayitList(ByVal kullaniciAdi As String, ByVal sifre As String) As SonucOfArrayOfSilinenKayitOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SilinenKayitList", ReplyAction:="http://tempuri.org/IServerService/SilinenKayitListResponse")>  _
        Function SilinenKayitListAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of SonucOfArrayOfSilinenKayitOF0CRfDP)
        
        ''' <summary>
        ''' This is the only Sub in the contract. It still declares a ReplyAction and is not marked
        ''' one-way, so the caller waits for the reply message, and service faults still come back
        ''' as exceptions even though no value is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SilinenKayitListSil", ReplyAction:="http://tempuri.org/IServerService/SilinenKayitListSilResponse")>  _
        Sub SilinenKayitListSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal silinenKayitList() As Long)
        
        ''' <summary>
        ''' With no result, the async form returns a plain Task. Awaiting it is the way to observe
        ''' completion or a fault, and a Task that is not awaited lets a failure pass unnoticed by
        ''' the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/SilinenKayitListSil", ReplyAction:="http://tempuri.org/IServerService/SilinenKayitListSilResponse")>  _
        Function SilinenKayitListSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal silinenKayitList() As Long) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Apart from the two leading strings, ilId As Long is the only input, and LaboratuvarList
        ''' below has the same parameter shape. Because Long is not nullable, an unassigned ilId
        ''' goes out as 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/BetonFirmaList", ReplyAction:="http://tempuri.org/IServerService/BetonFirmaListResponse")>  _
        Function BetonFirmaList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As SonucOfArrayOfBetonFirmaOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/BetonFirmaList", ReplyAction:="http://tempuri.org/IServerService/BetonFirmaListResponse")>  _
        Function BetonFirmaListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As System.Threading.Tasks.Task(Of SonucOfArrayOfBetonFirmaOF0CRfDP)
        
        ''' <summary>
        ''' Every operation in this contract comes as a synchronous and Task pair with identical
        ''' Action strings. An operation added later keeps that shape if callers are to have both
        ''' calling styles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/LaboratuvarList", ReplyAction:="http://tempuri.org/IServerService/LaboratuvarListResponse")>  _
        Function LaboratuvarList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As SonucOfArrayOfLaboratuvarOF0CRfDP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IServerService/LaboratuvarList", ReplyAction:="http://tempuri.org/IServerService/LaboratuvarListResponse")>  _
        Function LaboratuvarListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As System.Threading.Tasks.Task(Of SonucOfArrayOfLaboratuvarOF0CRfDP)
    End Interface
End Namespace

Namespace Global.SelroTor.Servis_brirador
    
    ''' <summary>
    ''' Name and Namespace here set the data contract name the service matches. The .NET name
    ''' EnumsCesit can change without effect on the wire, but changing either string breaks matching
    ''' with the service's enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Enums.Cesit", [Namespace]:="http://schemas.datacontract.org/2004/07/Utilities")>  _
    Public Enum EnumsCesit As Integer
        
        ''' <summary>
        ''' An EnumMember with no Value is written as its member name, so renaming Variety0 changes
        ''' what is sent or expected. The number 0 is used only inside this program and never
        ''' travels.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Variety0 = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Variety1 = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Variety2 = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Variety3 = 3
        
        ''' <summary>
        ''' Values 4 to 98 are not members. CType(5, EnumsCesit) compiles, but serializing it fails
        ''' because only declared members can be written. VarietyOther is sent as the text of its
        ''' name, not as 99.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VarietyOther = 99
    End Enum
    
    ''' <summary>
    ''' The same rules apply as for EnumsCesit: the attribute fixes the contract name, and each
    ''' member travels by its name. The values run 0 to 4 with no gap, so any Integer outside that
    ''' range cast to this type cannot be serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Enums.KullaniciTuru", [Namespace]:="http://schemas.datacontract.org/2004/07/Utilities")>  _
    Public Enum EnumsKullaniciTuru As Integer
        
        ''' <summary>
        ''' Renaming UserKind0 or any sibling changes the text on the wire, while reordering or
        ''' renumbering the members affects only this program.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserKind0 = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserKind1 = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserKind2 = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserKind3 = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserKind4 = 4
    End Enum
    
    ''' <summary>
    ''' This enum has six members numbered 0 to 5. A cast from 6, or from any negative number, gives
    ''' a value the serializer refuses to write, and an incoming name that matches no member fails
    ''' to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Enums.MesajTuru", [Namespace]:="http://schemas.datacontract.org/2004/07/Utilities")>  _
    Public Enum EnumsMesajTuru As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MessageKind0 = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MessageKind1 = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MessageKind2 = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MessageKind3 = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MessageKind4 = 4
        
        ''' <summary>
        ''' MessageKind5 is the highest member. A new member added after it needs the same name on
        ''' the service, or messages carrying it will not deserialize on the other side.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MessageKind5 = 5
    End Enum
    
    ''' <summary>
    ''' This contract has its own ConfigurationName, so its endpoint is configured apart from
    ''' IServerService and may point at a different address or binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="Servis_brirador.ICommonServices")>  _
    Public Interface ICommonServices
        
        ''' <summary>
        ''' This takes no parameters, unlike most IServerService operations, and wraps its answer in
        ''' SonucOfdateTime rather than returning a bare DateTime.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/ServerTime", ReplyAction:="http://tempuri.org/ICommonServices/ServerTimeResponse")>  _
        Function ServerTime() As SonucOfdateTime
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/ServerTime", ReplyAction:="http://tempuri.org/ICommonServices/ServerTimeResponse")>  _
        Function ServerTimeAsync() As System.Threading.Tasks.Task(Of SonucOfdateTime)
        
        ''' <summary>
        ''' This returns a bare Boolean, the only value in this file not wrapped in a Sonuc type. An
        ''' unreachable endpoint or timeout shows up as an exception from the channel, not as False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/PingService", ReplyAction:="http://tempuri.org/ICommonServices/PingServiceResponse")>  _
        Function PingService() As Boolean
        
        ''' <summary>
        ''' Awaiting this form checks reachability without blocking the calling thread. A
        ''' communication failure faults the Task instead of producing False, so callers that treat
        ''' any failure as unreachable must catch it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/PingService", ReplyAction:="http://tempuri.org/ICommonServices/PingServiceResponse")>  _
        Function PingServiceAsync() As System.Threading.Tasks.Task(Of Boolean)
    End Interface
End Namespace
