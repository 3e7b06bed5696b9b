' Declares a WCF service contract that a client proxy uses for two remote calls: a server time
' query and a no-argument ping that returns a Boolean. Each call comes in a blocking form and a
' Task-returning form. Both forms of a pair share one Action and ReplyAction, so WCF sends them as
' the same remote operation and the caller just picks a calling style.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ServisValneLixMobil
    
    ''' <summary>
    ''' The client endpoint in config must name this contract as
    ''' "ServisValneLixMobil.ICommonServices".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServisValneLixMobil.ICommonServices")>  _
    Public Interface ICommonServices
        
        ''' <summary>
        ''' The time arrives wrapped in a ServisYapDenMobil.SonucOfdateTime, not as a bare DateTime.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/ServerTime", ReplyAction:="http://tempuri.org/ICommonServices/ServerTimeResponse")>  _
        Function ServerTime() As ServisYapDenMobil.SonucOfdateTime
        
        ''' <summary>
        ''' Same Action as ServerTime, so awaiting this reaches the same server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/ServerTime", ReplyAction:="http://tempuri.org/ICommonServices/ServerTimeResponse")>  _
        Function ServerTimeAsync() As System.Threading.Tasks.Task(Of ServisYapDenMobil.SonucOfdateTime)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/PingService", ReplyAction:="http://tempuri.org/ICommonServices/PingServiceResponse")>  _
        Function PingService() As Boolean
        
        ''' <summary>
        ''' Awaitable form of PingService, sharing its Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonServices/PingService", ReplyAction:="http://tempuri.org/ICommonServices/PingServiceResponse")>  _
        Function PingServiceAsync() As System.Threading.Tasks.Task(Of Boolean)
    End Interface
End Namespace
