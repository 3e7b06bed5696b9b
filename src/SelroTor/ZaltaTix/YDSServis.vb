' Declares a WCF service contract for a client proxy with three remote operations. One takes a
' TaslakBelgeIstek and returns a BelgeIcerikList array, one takes no arguments and returns a
' VideoIcerikList array, and one takes FirmaBilgileri and returns a single LisansBilgileri. Each
' operation has a blocking form and a Task-returning form with identical Action strings, so both
' reach the same server method.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ZaltaTix
    
    ''' <summary>
    ''' ConfigurationName "ZaltaTix.YDSServis" must match the contract named by the client endpoint
    ''' in configuration, or the proxy cannot find its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ZaltaTix.YDSServis")>  _
    Public Interface YDSServis
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/YDSServis/BelgeGetir", ReplyAction:="http://tempuri.org/YDSServis/BelgeGetirResponse")>  _
        Function BelgeGetir(ByVal istek As TaslakBelgeIstek) As BelgeIcerikList()
        
        ''' <summary>
        ''' Shares BelgeGetir's Action and ReplyAction, so awaiting it issues the same request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/YDSServis/BelgeGetir", ReplyAction:="http://tempuri.org/YDSServis/BelgeGetirResponse")>  _
        Function BelgeGetirAsync(ByVal istek As TaslakBelgeIstek) As System.Threading.Tasks.Task(Of BelgeIcerikList())
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/YDSServis/VideoListGetir", ReplyAction:="http://tempuri.org/YDSServis/VideoListGetirResponse")>  _
        Function VideoListGetir() As VideoIcerikList()
        
        ''' <summary>
        ''' Awaitable twin of VideoListGetir, with the same Action and no parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/YDSServis/VideoListGetir", ReplyAction:="http://tempuri.org/YDSServis/VideoListGetirResponse")>  _
        Function VideoListGetirAsync() As System.Threading.Tasks.Task(Of VideoIcerikList())
        
        ''' <summary>
        ''' Unlike the two list operations, this returns one object rather than an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/YDSServis/LisansKontrol", ReplyAction:="http://tempuri.org/YDSServis/LisansKontrolResponse")>  _
        Function LisansKontrol(ByVal Firma As FirmaBilgileri) As LisansBilgileri
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/YDSServis/LisansKontrol", ReplyAction:="http://tempuri.org/YDSServis/LisansKontrolResponse")>  _
        Function LisansKontrolAsync(ByVal Firma As FirmaBilgileri) As System.Threading.Tasks.Task(Of LisansBilgileri)
    End Interface
End Namespace
