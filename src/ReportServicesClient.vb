' Exposes a remote report service to the rest of the program as ordinary method calls, by deriving
' from the WCF ClientBase and implementing the same service contract interface it is typed on.
' Every operation hands its arguments unchanged to the base class Channel and returns whatever
' that channel returns, so no checking, caching or mapping happens here. Each operation comes as a
' blocking version and an Async version that returns the channel's Task. The constructors only
' decide where binding and address come from, and one instance holds one channel that all its
' calls share.
Option Strict On
Option Explicit On


''' <summary>
''' DebuggerStepThrough makes the debugger step over these one-line forwarding bodies.
''' NotInheritable means added behaviour has to wrap an instance instead of subclassing it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public NotInheritable Class ReportServicesClient
    Inherits System.ServiceModel.ClientBase(Of SelroTor.Servis_brirador.IYapDenRaporServices)
    Implements SelroTor.Servis_brirador.IYapDenRaporServices
    
    ''' <summary>
    ''' Takes binding and address from the application configuration, which must hold an endpoint
    ''' for this contract. If it holds more than one, use the overload that names the endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Uses the configuration endpoint whose name equals endpointConfigurationName.
    ''' </summary>
    Public Sub New(endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding of the named configuration entry but replaces its address with
    ''' remoteAddress, given as a URI string.
    ''' </summary>
    Public Sub New(endpointConfigurationName As String, remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, except the address comes as an EndpointAddress, which can also
    ''' carry identity and headers.
    ''' </summary>
    Public Sub New(endpointConfigurationName As String, remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Reads nothing from the configuration file. The caller builds both binding and address in
    ''' code.
    ''' </summary>
    Public Sub New(binding As System.ServiceModel.Channels.Binding, remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' The channel is created on first access to Channel, and the client opens itself on the first
    ''' call if Open was not called. Once a call faults the channel, later calls on this instance
    ''' fail as well, so a faulted client has to be aborted and replaced.
    ''' </summary>
    Function Giris(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfYapDenRaporKullaniciD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.Giris
        Return MyBase.Channel.Giris(kullanici)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without awaiting it. The caller awaits it and gets the result or
    ''' the failure from it.
    ''' </summary>
    Function GirisAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfYapDenRaporKullaniciD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.GirisAsync
        Return MyBase.Channel.GirisAsync(kullanici)
    End Function
    
    ''' <summary>
    ''' Unlike most operations here, it takes two strings instead of the user object, yet replies
    ''' with the same result type as Giris.
    ''' </summary>
    Function SifreHatirlat(kullaniciAdi As String, ePosta As String) As SelroTor.Servis_brirador.SonucOfYapDenRaporKullaniciD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.SifreHatirlat
        Return MyBase.Channel.SifreHatirlat(kullaniciAdi, ePosta)
    End Function
    
    Function SifreHatirlatAsync(kullaniciAdi As String, ePosta As String) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfYapDenRaporKullaniciD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.SifreHatirlatAsync
        Return MyBase.Channel.SifreHatirlatAsync(kullaniciAdi, ePosta)
    End Function
    
    ''' <summary>
    ''' This operation and all the others up to KarotListesiAsync take the same user object as Giris
    ''' and differ only in their result type.
    ''' </summary>
    Function MusteriListesi(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporMusteriD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.MusteriListesi
        Return MyBase.Channel.MusteriListesi(kullanici)
    End Function
    
    Function MusteriListesiAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporMusteriD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.MusteriListesiAsync
        Return MyBase.Channel.MusteriListesiAsync(kullanici)
    End Function
    
    Function LaboratuvarListesi(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporLabsD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.LaboratuvarListesi
        Return MyBase.Channel.LaboratuvarListesi(kullanici)
    End Function
    
    Function LaboratuvarListesiAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporLabsD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.LaboratuvarListesiAsync
        Return MyBase.Channel.LaboratuvarListesiAsync(kullanici)
    End Function
    
    Function YapiListesi(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporYapiD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.YapiListesi
        Return MyBase.Channel.YapiListesi(kullanici)
    End Function
    
    Function YapiListesiAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporYapiD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.YapiListesiAsync
        Return MyBase.Channel.YapiListesiAsync(kullanici)
    End Function
    
    Function RaporListesi(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporRaporD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.RaporListesi
        Return MyBase.Channel.RaporListesi(kullanici)
    End Function
    
    Function RaporListesiAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporRaporD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.RaporListesiAsync
        Return MyBase.Channel.RaporListesiAsync(kullanici)
    End Function
    
    Function NumuneNoListesi(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporNumunenoD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.NumuneNoListesi
        Return MyBase.Channel.NumuneNoListesi(kullanici)
    End Function
    
    Function NumuneNoListesiAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporNumunenoD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.NumuneNoListesiAsync
        Return MyBase.Channel.NumuneNoListesiAsync(kullanici)
    End Function
    
    Function BetonListesi(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporBetonD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.BetonListesi
        Return MyBase.Channel.BetonListesi(kullanici)
    End Function
    
    Function BetonListesiAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporBetonD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.BetonListesiAsync
        Return MyBase.Channel.BetonListesiAsync(kullanici)
    End Function
    
    Function CelikListesi(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporCelikD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.CelikListesi
        Return MyBase.Channel.CelikListesi(kullanici)
    End Function
    
    Function CelikListesiAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporCelikD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.CelikListesiAsync
        Return MyBase.Channel.CelikListesiAsync(kullanici)
    End Function
    
    Function KarotListesi(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporKarotD3WTrpqc Implements SelroTor.Servis_brirador.IYapDenRaporServices.KarotListesi
        Return MyBase.Channel.KarotListesi(kullanici)
    End Function
    
    Function KarotListesiAsync(kullanici As SelroTor.Servis_brirador.YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporKarotD3WTrpqc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.KarotListesiAsync
        Return MyBase.Channel.KarotListesiAsync(kullanici)
    End Function
    
    ''' <summary>
    ''' The only operation that takes a Mesaj and returns the plain Sonuc type instead of one of the
    ''' SonucOf types.
    ''' </summary>
    Function MesajGonder(mesaj As SelroTor.Servis_brirador.Mesaj) As SelroTor.Servis_brirador.Sonuc Implements SelroTor.Servis_brirador.IYapDenRaporServices.MesajGonder
        Return MyBase.Channel.MesajGonder(mesaj)
    End Function
    
    ''' <summary>
    ''' Like every other method, it goes through this instance's single channel, so concurrent
    ''' callers of one client share its open or faulted state.
    ''' </summary>
    Function MesajGonderAsync(mesaj As SelroTor.Servis_brirador.Mesaj) As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.Sonuc) Implements SelroTor.Servis_brirador.IYapDenRaporServices.MesajGonderAsync
        Return MyBase.Channel.MesajGonderAsync(mesaj)
    End Function
End Class
