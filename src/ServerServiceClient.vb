' Exposes each operation of the IServerService contract as a typed proxy. Each method hands its
' arguments unchanged, in the same order, to the channel that System.ServiceModel.ClientBase
' builds for that contract, and returns whatever that channel returns. No method here checks,
' transforms or caches anything, so what a result means is set by the service and by the
' Sonuc-family types. Operations come in pairs, a blocking form and an Async form returning a
' Task, and both members of a pair reach the same contract operation. The chosen constructor fixes
' the endpoint and binding for the lifetime of the instance, and a faulted instance cannot be
' reused, so callers must abort it and create a new one.
Option Strict Off
Option Explicit On

''' <summary>
''' DebuggerStepThrough makes the debugger step over these one-line forwarders, so stepping into a
''' call from a caller never stops inside this class; to inspect a request, break in the caller or
''' in the service.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public NotInheritable Class ServerServiceClient
    Inherits System.ServiceModel.ClientBase(Of SelroTor.ServisYapDenMobil.IServerService)
    Implements SelroTor.ServisYapDenMobil.IServerService

    ''' <summary>
    ''' Reads the client endpoint for the IServerService contract from the application
    ''' configuration. ClientBase raises an error when there is no such endpoint, or when there are
    ''' several, because it cannot choose one without a name.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Uses the configured endpoint whose name equals endpointConfigurationName, so one
    ''' configuration file can hold several endpoints for this contract. An unknown name raises an
    ''' error instead of falling back to another endpoint.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Keeps the named endpoint's binding and behaviours but replaces its address with
    ''' remoteAddress, given as a URI string, so the same settings can target another server. A
    ''' malformed string fails when it is parsed into an address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Works like the string overload but takes a ready EndpointAddress, which can carry identity
    ''' and headers as well as the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Needs no configuration entry: binding and address both come from the caller. Timeouts and
    ''' message size limits are therefore whatever that Binding object holds, not what any
    ''' configuration file says.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Whatever the service reports comes back in the Sonuc unchanged. Transport failures, timeouts
    ''' and service faults are thrown as exceptions from the channel instead of being returned as a
    ''' value, so callers must check both the result and for exceptions.
    ''' </summary>
    Public Function FirmaDogrula(ByVal kullaniciAdi As String, ByVal sifre As String) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.FirmaDogrula
        ' MyBase.Channel is read on every call. If Open was never called, the first call opens the
        ' client implicitly, so the first request also pays the connection setup cost.
        Return MyBase.Channel.FirmaDogrula(kullaniciAdi, sifre)
    End Function

    ''' <summary>
    ''' The Task comes straight from the channel, so this method does not wait for the reply.
    ''' Exceptions that the blocking form would throw are carried by the Task and appear when it is
    ''' awaited.
    ''' </summary>
    Public Function FirmaDogrulaAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.FirmaDogrulaAsync
        Return MyBase.Channel.FirmaDogrulaAsync(kullaniciAdi, sifre)
    End Function

    ''' <summary>
    ''' All three parameters are String, so swapping sifre and yeniSifre at a call site still
    ''' compiles. For example, FirmaSifreDegistir(u, "b", "a") sends "b" as the current value and
    ''' "a" as the new one, exactly as given, so check argument order when editing callers.
    ''' </summary>
    Public Function FirmaSifreDegistir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal yeniSifre As String) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.FirmaSifreDegistir
        Return MyBase.Channel.FirmaSifreDegistir(kullaniciAdi, sifre, yeniSifre)
    End Function

    Public Function FirmaSifreDegistirAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal yeniSifre As String) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.FirmaSifreDegistirAsync
        Return MyBase.Channel.FirmaSifreDegistirAsync(kullaniciAdi, sifre, yeniSifre)
    End Function

    ''' <summary>
    ''' Takes only the two credentials and no id, so which records are affected is decided by the
    ''' service from those credentials alone. FirmaHakedisleriSil and FirmaEslemeDurumuSifirla below
    ''' have the same shape.
    ''' </summary>
    Public Function FirmaSantiyeleriSil(ByVal kullaniciAdi As String, ByVal sifre As String) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.FirmaSantiyeleriSil
        Return MyBase.Channel.FirmaSantiyeleriSil(kullaniciAdi, sifre)
    End Function

    Public Function FirmaSantiyeleriSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.FirmaSantiyeleriSilAsync
        Return MyBase.Channel.FirmaSantiyeleriSilAsync(kullaniciAdi, sifre)
    End Function

    ''' <summary>
    ''' Nothing in the client asks for confirmation or checks the credentials, so a single call goes
    ''' straight to the service.
    ''' </summary>
    Public Function FirmaHakedisleriSil(ByVal kullaniciAdi As String, ByVal sifre As String) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.FirmaHakedisleriSil
        Return MyBase.Channel.FirmaHakedisleriSil(kullaniciAdi, sifre)
    End Function

    Public Function FirmaHakedisleriSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.FirmaHakedisleriSilAsync
        Return MyBase.Channel.FirmaHakedisleriSilAsync(kullaniciAdi, sifre)
    End Function

    Public Function FirmaEslemeDurumuSifirla(ByVal kullaniciAdi As String, ByVal sifre As String) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.FirmaEslemeDurumuSifirla
        Return MyBase.Channel.FirmaEslemeDurumuSifirla(kullaniciAdi, sifre)
    End Function

    Public Function FirmaEslemeDurumuSifirlaAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.FirmaEslemeDurumuSifirlaAsync
        Return MyBase.Channel.FirmaEslemeDurumuSifirlaAsync(kullaniciAdi, sifre)
    End Function

    ''' <summary>
    ''' Returns SonucOflong rather than Sonuc. mobilKullaniciAdi and yetki are forwarded as plain
    ''' strings, with no check here for empty values or content.
    ''' </summary>
    Public Function FirmaKullaniciKaydet(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String, ByVal yetki As String) As SelroTor.ServisYapDenMobil.SonucOflong Implements SelroTor.ServisYapDenMobil.IServerService.FirmaKullaniciKaydet
        Return MyBase.Channel.FirmaKullaniciKaydet(kullaniciAdi, sifre, mobilKullaniciAdi, yetki)
    End Function

    Public Function FirmaKullaniciKaydetAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciAdi As String, ByVal yetki As String) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOflong) Implements SelroTor.ServisYapDenMobil.IServerService.FirmaKullaniciKaydetAsync
        Return MyBase.Channel.FirmaKullaniciKaydetAsync(kullaniciAdi, sifre, mobilKullaniciAdi, yetki)
    End Function

    ''' <summary>
    ''' Identifies the target by the Long mobilKullaniciId rather than by name. The value is sent as
    ''' it is, so 0 or a negative id reaches the service unchanged.
    ''' </summary>
    Public Function FirmaKullaniciSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciId As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.FirmaKullaniciSil
        Return MyBase.Channel.FirmaKullaniciSil(kullaniciAdi, sifre, mobilKullaniciId)
    End Function

    Public Function FirmaKullaniciSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal mobilKullaniciId As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.FirmaKullaniciSilAsync
        Return MyBase.Channel.FirmaKullaniciSilAsync(kullaniciAdi, sifre, mobilKullaniciId)
    End Function

    ''' <summary>
    ''' The list arrives wrapped in SonucOfArrayOfFirmaKullaniciOF0CRfDP. Whether "nothing to list"
    ''' comes back as an empty array or as Nothing is up to the service, so callers should handle
    ''' both.
    ''' </summary>
    Public Function FirmaKullaniciList(ByVal kullaniciAdi As String, ByVal sifre As String) As SelroTor.ServisYapDenMobil.SonucOfArrayOfFirmaKullaniciOF0CRfDP Implements SelroTor.ServisYapDenMobil.IServerService.FirmaKullaniciList
        Return MyBase.Channel.FirmaKullaniciList(kullaniciAdi, sifre)
    End Function

    Public Function FirmaKullaniciListAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOfArrayOfFirmaKullaniciOF0CRfDP) Implements SelroTor.ServisYapDenMobil.IServerService.FirmaKullaniciListAsync
        Return MyBase.Channel.FirmaKullaniciListAsync(kullaniciAdi, sifre)
    End Function

    ''' <summary>
    ''' Unlike the id-based operations, this takes one Santiye object and no separate kullaniciAdi
    ''' or sifre parameters. The blocking call serializes the object as it stands when called, so
    ''' changes the caller makes afterwards are not part of that request.
    ''' </summary>
    Public Function SantiyeKaydet(ByVal santiye As SelroTor.ServisYapDenMobil.Santiye) As SelroTor.ServisYapDenMobil.SonucOflong Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeKaydet
        Return MyBase.Channel.SantiyeKaydet(santiye)
    End Function

    Public Function SantiyeKaydetAsync(ByVal santiye As SelroTor.ServisYapDenMobil.Santiye) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOflong) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeKaydetAsync
        Return MyBase.Channel.SantiyeKaydetAsync(santiye)
    End Function

    ''' <summary>
    ''' Works on the same Santiye type as SantiyeKaydet but returns plain Sonuc instead of
    ''' SonucOflong, so one result handler typed for either cannot serve both.
    ''' </summary>
    Public Function SantiyeGuncelle(ByVal santiye As SelroTor.ServisYapDenMobil.Santiye) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeGuncelle
        Return MyBase.Channel.SantiyeGuncelle(santiye)
    End Function

    Public Function SantiyeGuncelleAsync(ByVal santiye As SelroTor.ServisYapDenMobil.Santiye) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeGuncelleAsync
        Return MyBase.Channel.SantiyeGuncelleAsync(santiye)
    End Function

    ''' <summary>
    ''' Has the same kullaniciAdi, sifre, id shape as SantiyeNotSil, ImalatSil, ImalatFotoSil,
    ''' HakedisSil and SantiyeRehberSil. The kind of record an id refers to depends only on which of
    ''' these is called, and nothing here stops an id of one kind from being passed to another.
    ''' </summary>
    Public Function SantiyeSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeSil
        Return MyBase.Channel.SantiyeSil(kullaniciAdi, sifre, id)
    End Function

    Public Function SantiyeSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeSilAsync
        Return MyBase.Channel.SantiyeSilAsync(kullaniciAdi, sifre, id)
    End Function

    ''' <summary>
    ''' This is the only operation here returning SonucOfstring. The string is handed back unparsed,
    ''' so interpreting any format inside it is left to the caller.
    ''' </summary>
    Public Function SantiyeKonumuGetir(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As SelroTor.ServisYapDenMobil.SonucOfstring Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeKonumuGetir
        Return MyBase.Channel.SantiyeKonumuGetir(kullaniciAdi, sifre, id)
    End Function

    Public Function SantiyeKonumuGetirAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOfstring) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeKonumuGetirAsync
        Return MyBase.Channel.SantiyeKonumuGetirAsync(kullaniciAdi, sifre, id)
    End Function

    ''' <summary>
    ''' Although named like the other Kaydet operations, it returns Sonuc rather than SonucOflong.
    ''' Code written for the SonucOflong results of those calls therefore cannot handle it.
    ''' </summary>
    Public Function SantiyeTarihKaydet(ByVal santiyeTarih As SelroTor.ServisYapDenMobil.SantiyeTarih) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeTarihKaydet
        Return MyBase.Channel.SantiyeTarihKaydet(santiyeTarih)
    End Function

    Public Function SantiyeTarihKaydetAsync(ByVal santiyeTarih As SelroTor.ServisYapDenMobil.SantiyeTarih) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeTarihKaydetAsync
        Return MyBase.Channel.SantiyeTarihKaydetAsync(santiyeTarih)
    End Function

    ''' <summary>
    ''' Follows the pattern of SantiyeKaydet: a single object goes in and a SonucOflong comes back,
    ''' while SantiyeNotGuncelle below returns plain Sonuc.
    ''' </summary>
    Public Function SantiyeNotKaydet(ByVal santiyeNot As SelroTor.ServisYapDenMobil.SantiyeNot) As SelroTor.ServisYapDenMobil.SonucOflong Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeNotKaydet
        Return MyBase.Channel.SantiyeNotKaydet(santiyeNot)
    End Function

    Public Function SantiyeNotKaydetAsync(ByVal santiyeNot As SelroTor.ServisYapDenMobil.SantiyeNot) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOflong) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeNotKaydetAsync
        Return MyBase.Channel.SantiyeNotKaydetAsync(santiyeNot)
    End Function

    Public Function SantiyeNotGuncelle(ByVal santiyeNot As SelroTor.ServisYapDenMobil.SantiyeNot) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeNotGuncelle
        Return MyBase.Channel.SantiyeNotGuncelle(santiyeNot)
    End Function

    Public Function SantiyeNotGuncelleAsync(ByVal santiyeNot As SelroTor.ServisYapDenMobil.SantiyeNot) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeNotGuncelleAsync
        Return MyBase.Channel.SantiyeNotGuncelleAsync(santiyeNot)
    End Function

    Public Function SantiyeNotSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeNotSil
        Return MyBase.Channel.SantiyeNotSil(kullaniciAdi, sifre, id)
    End Function

    Public Function SantiyeNotSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeNotSilAsync
        Return MyBase.Channel.SantiyeNotSilAsync(kullaniciAdi, sifre, id)
    End Function

    ''' <summary>
    ''' santiyeId is Nullable(Of Long), so Nothing is sent as an absent value, which is distinct
    ''' from 0. For example, passing Nothing and passing 0 produce two different requests, and the
    ''' service decides how each is treated.
    ''' </summary>
    Public Function EslenmemisSantiyeNotList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As SelroTor.ServisYapDenMobil.SonucOfArrayOfSantiyeNotOF0CRfDP Implements SelroTor.ServisYapDenMobil.IServerService.EslenmemisSantiyeNotList
        Return MyBase.Channel.EslenmemisSantiyeNotList(kullaniciAdi, sifre, santiyeId)
    End Function

    Public Function EslenmemisSantiyeNotListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOfArrayOfSantiyeNotOF0CRfDP) Implements SelroTor.ServisYapDenMobil.IServerService.EslenmemisSantiyeNotListAsync
        Return MyBase.Channel.EslenmemisSantiyeNotListAsync(kullaniciAdi, sifre, santiyeId)
    End Function

    ''' <summary>
    ''' Sends the whole idler array in one request. The array is passed straight through and
    ''' serialized at call time, so an empty array or Nothing reaches the service as such, and
    ''' duplicate ids are not removed here.
    ''' </summary>
    Public Function SantiyeNotlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeNotlariEsle
        Return MyBase.Channel.SantiyeNotlariEsle(kullaniciAdi, sifre, idler)
    End Function

    Public Function SantiyeNotlariEsleAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeNotlariEsleAsync
        Return MyBase.Channel.SantiyeNotlariEsleAsync(kullaniciAdi, sifre, idler)
    End Function

    ''' <summary>
    ''' Same single-object shape as SantiyeKaydet, with the Imalat object supplying everything the
    ''' service receives.
    ''' </summary>
    Public Function ImalatKaydet(ByVal imalat As SelroTor.ServisYapDenMobil.Imalat) As SelroTor.ServisYapDenMobil.SonucOflong Implements SelroTor.ServisYapDenMobil.IServerService.ImalatKaydet
        Return MyBase.Channel.ImalatKaydet(imalat)
    End Function

    Public Function ImalatKaydetAsync(ByVal imalat As SelroTor.ServisYapDenMobil.Imalat) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOflong) Implements SelroTor.ServisYapDenMobil.IServerService.ImalatKaydetAsync
        Return MyBase.Channel.ImalatKaydetAsync(imalat)
    End Function

    ''' <summary>
    ''' Like the other Guncelle operations, this returns Sonuc while its Kaydet partner returns
    ''' SonucOflong, so the results of the two calls need separate handling.
    ''' </summary>
    Public Function ImalatGuncelle(ByVal imalat As SelroTor.ServisYapDenMobil.Imalat) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.ImalatGuncelle
        Return MyBase.Channel.ImalatGuncelle(imalat)
    End Function

    Public Function ImalatGuncelleAsync(ByVal imalat As SelroTor.ServisYapDenMobil.Imalat) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.ImalatGuncelleAsync
        Return MyBase.Channel.ImalatGuncelleAsync(imalat)
    End Function

    Public Function ImalatSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.ImalatSil
        Return MyBase.Channel.ImalatSil(kullaniciAdi, sifre, id)
    End Function

    Public Function ImalatSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.ImalatSilAsync
        Return MyBase.Channel.ImalatSilAsync(kullaniciAdi, sifre, id)
    End Function

    ''' <summary>
    ''' Follows the same nullable santiyeId rule as EslenmemisSantiyeNotList. Nullable(Of Long) is a
    ''' value type, so the value captured when the call begins cannot be changed afterwards by the
    ''' caller.
    ''' </summary>
    Public Function EslenmemisImalatList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As SelroTor.ServisYapDenMobil.SonucOfArrayOfImalatOF0CRfDP Implements SelroTor.ServisYapDenMobil.IServerService.EslenmemisImalatList
        Return MyBase.Channel.EslenmemisImalatList(kullaniciAdi, sifre, santiyeId)
    End Function

    Public Function EslenmemisImalatListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOfArrayOfImalatOF0CRfDP) Implements SelroTor.ServisYapDenMobil.IServerService.EslenmemisImalatListAsync
        Return MyBase.Channel.EslenmemisImalatListAsync(kullaniciAdi, sifre, santiyeId)
    End Function

    ''' <summary>
    ''' Sends idler exactly as EslenmemisImalatList callers might collect them, with no filtering,
    ''' sorting or de-duplication done in this class.
    ''' </summary>
    Public Function ImalatlariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.ImalatlariEsle
        Return MyBase.Channel.ImalatlariEsle(kullaniciAdi, sifre, idler)
    End Function

    Public Function ImalatlariEsleAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.ImalatlariEsleAsync
        Return MyBase.Channel.ImalatlariEsleAsync(kullaniciAdi, sifre, idler)
    End Function

    ''' <summary>
    ''' The whole ImalatFoto object travels in a single message, so its full serialized size counts
    ''' against the message size limits of the bindings in use. A large object can be rejected
    ''' before the service ever processes it.
    ''' </summary>
    Public Function ImalatFotoKaydet(ByVal imalatFoto As SelroTor.ServisYapDenMobil.ImalatFoto) As SelroTor.ServisYapDenMobil.SonucOflong Implements SelroTor.ServisYapDenMobil.IServerService.ImalatFotoKaydet
        Return MyBase.Channel.ImalatFotoKaydet(imalatFoto)
    End Function

    Public Function ImalatFotoKaydetAsync(ByVal imalatFoto As SelroTor.ServisYapDenMobil.ImalatFoto) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOflong) Implements SelroTor.ServisYapDenMobil.IServerService.ImalatFotoKaydetAsync
        Return MyBase.Channel.ImalatFotoKaydetAsync(imalatFoto)
    End Function

    Public Function ImalatFotoSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.ImalatFotoSil
        Return MyBase.Channel.ImalatFotoSil(kullaniciAdi, sifre, id)
    End Function

    Public Function ImalatFotoSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.ImalatFotoSilAsync
        Return MyBase.Channel.ImalatFotoSilAsync(kullaniciAdi, sifre, id)
    End Function

    ''' <summary>
    ''' This is the third list with the nullable santiyeId filter. Its result type differs from the
    ''' other two, so each list call needs its own result handling even though the arguments match.
    ''' </summary>
    Public Function EslenmemisImalatFotoList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As SelroTor.ServisYapDenMobil.SonucOfArrayOfImalatFotoOF0CRfDP Implements SelroTor.ServisYapDenMobil.IServerService.EslenmemisImalatFotoList
        Return MyBase.Channel.EslenmemisImalatFotoList(kullaniciAdi, sifre, santiyeId)
    End Function

    Public Function EslenmemisImalatFotoListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal santiyeId As System.Nullable(Of Long)) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOfArrayOfImalatFotoOF0CRfDP) Implements SelroTor.ServisYapDenMobil.IServerService.EslenmemisImalatFotoListAsync
        Return MyBase.Channel.EslenmemisImalatFotoListAsync(kullaniciAdi, sifre, santiyeId)
    End Function

    ''' <summary>
    ''' Takes idler in the same way as SantiyeNotlariEsle and ImalatlariEsle. Because all three
    ''' accept Long(), an array built from one kind of list still compiles when passed to another,
    ''' so keep each array with the call it belongs to.
    ''' </summary>
    Public Function ImalatFotolariEsle(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.ImalatFotolariEsle
        Return MyBase.Channel.ImalatFotolariEsle(kullaniciAdi, sifre, idler)
    End Function

    Public Function ImalatFotolariEsleAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal idler() As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.ImalatFotolariEsleAsync
        Return MyBase.Channel.ImalatFotolariEsleAsync(kullaniciAdi, sifre, idler)
    End Function

    ''' <summary>
    ''' The Hakedis object is the only argument, so any identification the service needs must travel
    ''' inside it.
    ''' </summary>
    Public Function HakedisKaydet(ByVal hakedis As SelroTor.ServisYapDenMobil.Hakedis) As SelroTor.ServisYapDenMobil.SonucOflong Implements SelroTor.ServisYapDenMobil.IServerService.HakedisKaydet
        Return MyBase.Channel.HakedisKaydet(hakedis)
    End Function

    Public Function HakedisKaydetAsync(ByVal hakedis As SelroTor.ServisYapDenMobil.Hakedis) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOflong) Implements SelroTor.ServisYapDenMobil.IServerService.HakedisKaydetAsync
        Return MyBase.Channel.HakedisKaydetAsync(hakedis)
    End Function

    Public Function HakedisGuncelle(ByVal hakedis As SelroTor.ServisYapDenMobil.Hakedis) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.HakedisGuncelle
        Return MyBase.Channel.HakedisGuncelle(hakedis)
    End Function

    Public Function HakedisGuncelleAsync(ByVal hakedis As SelroTor.ServisYapDenMobil.Hakedis) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.HakedisGuncelleAsync
        Return MyBase.Channel.HakedisGuncelleAsync(hakedis)
    End Function

    ''' <summary>
    ''' Removes a record by id through the channel and reports only what the service returns in the
    ''' Sonuc; nothing is cached here that would need updating afterwards.
    ''' </summary>
    Public Function HakedisSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.HakedisSil
        Return MyBase.Channel.HakedisSil(kullaniciAdi, sifre, id)
    End Function

    Public Function HakedisSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.HakedisSilAsync
        Return MyBase.Channel.HakedisSilAsync(kullaniciAdi, sifre, id)
    End Function

    ''' <summary>
    ''' The parameter is named rehber, but the pattern is the same as the other Kaydet calls: one
    ''' object in, SonucOflong out.
    ''' </summary>
    Public Function SantiyeRehberKaydet(ByVal rehber As SelroTor.ServisYapDenMobil.SantiyeRehber) As SelroTor.ServisYapDenMobil.SonucOflong Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeRehberKaydet
        Return MyBase.Channel.SantiyeRehberKaydet(rehber)
    End Function

    Public Function SantiyeRehberKaydetAsync(ByVal rehber As SelroTor.ServisYapDenMobil.SantiyeRehber) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOflong) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeRehberKaydetAsync
        Return MyBase.Channel.SantiyeRehberKaydetAsync(rehber)
    End Function

    Public Function SantiyeRehberGuncelle(ByVal rehber As SelroTor.ServisYapDenMobil.SantiyeRehber) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeRehberGuncelle
        Return MyBase.Channel.SantiyeRehberGuncelle(rehber)
    End Function

    Public Function SantiyeRehberGuncelleAsync(ByVal rehber As SelroTor.ServisYapDenMobil.SantiyeRehber) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeRehberGuncelleAsync
        Return MyBase.Channel.SantiyeRehberGuncelleAsync(rehber)
    End Function

    Public Function SantiyeRehberSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As SelroTor.ServisYapDenMobil.Sonuc Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeRehberSil
        Return MyBase.Channel.SantiyeRehberSil(kullaniciAdi, sifre, id)
    End Function

    Public Function SantiyeRehberSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal id As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.Sonuc) Implements SelroTor.ServisYapDenMobil.IServerService.SantiyeRehberSilAsync
        Return MyBase.Channel.SantiyeRehberSilAsync(kullaniciAdi, sifre, id)
    End Function

    ''' <summary>
    ''' The array arrives wrapped in SonucOfArrayOfSilinenKayitOF0CRfDP, and SilinenKayitListSil
    ''' below takes a Long array under the same base name.
    ''' </summary>
    Public Function SilinenKayitList(ByVal kullaniciAdi As String, ByVal sifre As String) As SelroTor.ServisYapDenMobil.SonucOfArrayOfSilinenKayitOF0CRfDP Implements SelroTor.ServisYapDenMobil.IServerService.SilinenKayitList
        Return MyBase.Channel.SilinenKayitList(kullaniciAdi, sifre)
    End Function

    Public Function SilinenKayitListAsync(ByVal kullaniciAdi As String, ByVal sifre As String) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOfArrayOfSilinenKayitOF0CRfDP) Implements SelroTor.ServisYapDenMobil.IServerService.SilinenKayitListAsync
        Return MyBase.Channel.SilinenKayitListAsync(kullaniciAdi, sifre)
    End Function

    ''' <summary>
    ''' This is the only Sub in the class: no result value comes back. The caller can infer success
    ''' only from the absence of an exception thrown by the channel.
    ''' </summary>
    Public Sub SilinenKayitListSil(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal silinenKayitList() As Long) Implements SelroTor.ServisYapDenMobil.IServerService.SilinenKayitListSil
        MyBase.Channel.SilinenKayitListSil(kullaniciAdi, sifre, silinenKayitList)
    End Sub

    ''' <summary>
    ''' Returns a non-generic Task because the blocking form has no result. Awaiting it is still the
    ''' only way to observe a failure.
    ''' </summary>
    Public Function SilinenKayitListSilAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal silinenKayitList() As Long) As System.Threading.Tasks.Task Implements SelroTor.ServisYapDenMobil.IServerService.SilinenKayitListSilAsync
        Return MyBase.Channel.SilinenKayitListSilAsync(kullaniciAdi, sifre, silinenKayitList)
    End Function

    ''' <summary>
    ''' Apart from the credentials, ilId is the only filter. It is a plain Long, not Nullable, so
    ''' there is no way here to ask for results without it, and 0 or negative values are forwarded
    ''' unchanged.
    ''' </summary>
    Public Function BetonFirmaList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As SelroTor.ServisYapDenMobil.SonucOfArrayOfBetonFirmaOF0CRfDP Implements SelroTor.ServisYapDenMobil.IServerService.BetonFirmaList
        Return MyBase.Channel.BetonFirmaList(kullaniciAdi, sifre, ilId)
    End Function

    Public Function BetonFirmaListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOfArrayOfBetonFirmaOF0CRfDP) Implements SelroTor.ServisYapDenMobil.IServerService.BetonFirmaListAsync
        Return MyBase.Channel.BetonFirmaListAsync(kullaniciAdi, sifre, ilId)
    End Function

    ''' <summary>
    ''' Has the same argument list as BetonFirmaList and forwards ilId the same way, but the result
    ''' type differs, so results from the two calls cannot share a handler.
    ''' </summary>
    Public Function LaboratuvarList(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As SelroTor.ServisYapDenMobil.SonucOfArrayOfLaboratuvarOF0CRfDP Implements SelroTor.ServisYapDenMobil.IServerService.LaboratuvarList
        Return MyBase.Channel.LaboratuvarList(kullaniciAdi, sifre, ilId)
    End Function

    Public Function LaboratuvarListAsync(ByVal kullaniciAdi As String, ByVal sifre As String, ByVal ilId As Long) As System.Threading.Tasks.Task(Of SelroTor.ServisYapDenMobil.SonucOfArrayOfLaboratuvarOF0CRfDP) Implements SelroTor.ServisYapDenMobil.IServerService.LaboratuvarListAsync
        Return MyBase.Channel.LaboratuvarListAsync(kullaniciAdi, sifre, ilId)
    End Function
End Class
