' Declares the contract a WCF client uses to call a remote SOAP service, with one declared
' operation per remote call. Each operation appears twice: a blocking method and a Task-returning
' Async twin. The twins share the same Action and ReplyAction, so WCF maps both onto a single
' message exchange and the caller chooses between blocking and awaiting. Most operations send a
' YapDenRaporKullanici object and receive a typed result wrapper. The exceptions are
' SifreHatirlat, which takes two strings, and MesajGonder, which takes a Mesaj. The interface
' holds no state and declares no call order; a channel or generated client built over it carries
' the calls.
Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
    
    ''' <summary>
    ''' ConfigurationName is the value a client endpoint's contract setting in the application
    ''' configuration must name. Renaming it here without changing that setting leaves the endpoint
    ''' unmatched. The contract namespace is left at its default, which is why every Action below
    ''' shares the same base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="Servis_brirador.IYapDenRaporServices")>  _
    Public Interface IYapDenRaporServices
        
        ''' <summary>
        ''' Action is the SOAP action header the service dispatches on, and ReplyAction is the
        ''' header expected on the response. Both must match the server's operation exactly, or the
        ''' call faults instead of reaching the intended method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/Giris", ReplyAction:="http://tempuri.org/IYapDenRaporServices/GirisResponse")>  _
        Function Giris(ByVal kullanici As YapDenRaporKullanici) As SonucOfYapDenRaporKullaniciD3WTrpqc
        
        ''' <summary>
        ''' Keeps the same Action and ReplyAction as Giris because WCF treats a method and its
        ''' Async-suffixed twin as one operation only when these agree, and rejects the contract
        ''' otherwise. Awaiting the Task yields the same result type as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/Giris", ReplyAction:="http://tempuri.org/IYapDenRaporServices/GirisResponse")>  _
        Function GirisAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfYapDenRaporKullaniciD3WTrpqc)
        
        ''' <summary>
        ''' Takes two plain strings instead of a YapDenRaporKullanici, yet returns the same result
        ''' type as Giris, so one piece of result-handling code can serve both calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/SifreHatirlat", ReplyAction:="http://tempuri.org/IYapDenRaporServices/SifreHatirlatResponse")>  _
        Function SifreHatirlat(ByVal kullaniciAdi As String, ByVal ePosta As String) As SonucOfYapDenRaporKullaniciD3WTrpqc
        
        ''' <summary>
        ''' Must stay in step with SifreHatirlat: changing one pair of action strings without the
        ''' other breaks the pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/SifreHatirlat", ReplyAction:="http://tempuri.org/IYapDenRaporServices/SifreHatirlatResponse")>  _
        Function SifreHatirlatAsync(ByVal kullaniciAdi As String, ByVal ePosta As String) As System.Threading.Tasks.Task(Of SonucOfYapDenRaporKullaniciD3WTrpqc)
        
        ''' <summary>
        ''' From here through KarotListesiAsync, every operation has the same shape: one
        ''' YapDenRaporKullanici argument and a result type whose name wraps an array of a single
        ''' item type. Each result type is distinct, so results from different lists cannot be
        ''' handled interchangeably without a mapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/MusteriListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/MusteriListesiResponse")>  _
        Function MusteriListesi(ByVal kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporMusteriD3WTrpqc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/MusteriListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/MusteriListesiResponse")>  _
        Function MusteriListesiAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfArrayOfYapDenRaporMusteriD3WTrpqc)
        
        ''' <summary>
        ''' The parameter name kullanici is also the name of the element in the request message, so
        ''' renaming it changes what the server receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/LaboratuvarListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/LaboratuvarListesiResponse")>  _
        Function LaboratuvarListesi(ByVal kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporLabsD3WTrpqc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/LaboratuvarListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/LaboratuvarListesiResponse")>  _
        Function LaboratuvarListesiAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfArrayOfYapDenRaporLabsD3WTrpqc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/YapiListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/YapiListesiResponse")>  _
        Function YapiListesi(ByVal kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporYapiD3WTrpqc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/YapiListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/YapiListesiResponse")>  _
        Function YapiListesiAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfArrayOfYapDenRaporYapiD3WTrpqc)
        
        ''' <summary>
        ''' Adding a new list operation means declaring both the blocking and the Async member with
        ''' identical action strings, as each pair here does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/RaporListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/RaporListesiResponse")>  _
        Function RaporListesi(ByVal kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporRaporD3WTrpqc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/RaporListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/RaporListesiResponse")>  _
        Function RaporListesiAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfArrayOfYapDenRaporRaporD3WTrpqc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/NumuneNoListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/NumuneNoListesiResponse")>  _
        Function NumuneNoListesi(ByVal kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporNumunenoD3WTrpqc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/NumuneNoListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/NumuneNoListesiResponse")>  _
        Function NumuneNoListesiAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfArrayOfYapDenRaporNumunenoD3WTrpqc)
        
        ''' <summary>
        ''' A string typo in any of these Action values compiles cleanly and only shows up at run
        ''' time as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/BetonListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/BetonListesiResponse")>  _
        Function BetonListesi(ByVal kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporBetonD3WTrpqc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/BetonListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/BetonListesiResponse")>  _
        Function BetonListesiAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfArrayOfYapDenRaporBetonD3WTrpqc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/CelikListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/CelikListesiResponse")>  _
        Function CelikListesi(ByVal kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporCelikD3WTrpqc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/CelikListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/CelikListesiResponse")>  _
        Function CelikListesiAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfArrayOfYapDenRaporCelikD3WTrpqc)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/KarotListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/KarotListesiResponse")>  _
        Function KarotListesi(ByVal kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporKarotD3WTrpqc
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/KarotListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/KarotListesiResponse")>  _
        Function KarotListesiAsync(ByVal kullanici As YapDenRaporKullanici) As System.Threading.Tasks.Task(Of SonucOfArrayOfYapDenRaporKarotD3WTrpqc)
        
        ''' <summary>
        ''' Unlike every other operation here, takes a Mesaj rather than the user object and returns
        ''' the plain Sonuc type instead of a wrapper named after a payload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/MesajGonder", ReplyAction:="http://tempuri.org/IYapDenRaporServices/MesajGonderResponse")>  _
        Function MesajGonder(ByVal mesaj As Mesaj) As Sonuc
        
        ''' <summary>
        ''' Shares MesajGonder's action strings. The Task completes with the same Sonuc that the
        ''' blocking call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IYapDenRaporServices/MesajGonder", ReplyAction:="http://tempuri.org/IYapDenRaporServices/MesajGonderResponse")>  _
        Function MesajGonderAsync(ByVal mesaj As Mesaj) As System.Threading.Tasks.Task(Of Sonuc)
    End Interface
End Namespace
