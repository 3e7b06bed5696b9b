' Defines LisansBilgileri, a serializable data contract that carries nine optional string values
' with change notification, and YdsServiceClient, a WCF client whose LisansKontrol call returns
' it. The client also exposes BelgeGetir and VideoListGetir. Every operation has a synchronous
' form and a Task-returning form, and each one passes its argument to the channel that ClientBase
' opens for the YDSServis contract. Data goes from the caller through that channel and comes back
' as deserialized LisansBilgileri, BelgeIcerikList or VideoIcerikList objects. The endpoint a
' client instance talks to is fixed by the constructor that built it.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ZaltaTix
    
    ''' <summary>
    ''' The DataContract name and namespace fix how instances appear on the wire, so renaming the
    ''' class leaves the message format unchanged. Serializable also lets the older runtime
    ''' formatters process instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LisansBilgileri", [Namespace]:="http://schemas.datacontract.org/2004/07/ValneLixYDSServis"),  _
     System.SerializableAttribute()>  _
    Public Class LisansBilgileri
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements received from the service that no property here maps to, so they survive
        ''' a deserialize-then-serialize round trip. NonSerialized keeps this field out of the
        ''' Serializable formatters, so only the DataContractSerializer path preserves it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets the Serializable formatters read a stream that lacks this field and
        ''' leave it Nothing. The same applies to every field marked this way below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MobilaktivasyonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServerIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UYDSdevamField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UygulamaaktivasyonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UygulamadevamField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YDSGuncelversField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YDSaktivasyonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private mesajField As String
        
        ''' <summary>
        ''' Browsable false hides this plumbing property from designers and property grids. Unlike
        ''' the data properties, its setter raises no change event.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember sets no Name, so the wire element uses the property name exactly as written,
        ''' including case. Renaming any of these properties would change the message format.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CID() As String
            Get
                Return Me.CIDField
            End Get
            Set
                ' The guard compares references, not text. Assigning the same instance, or Nothing
                ' over Nothing, raises nothing, while a separately built string with equal text
                ' still raises PropertyChanged. Every setter below follows this pattern.
                If (Object.ReferenceEquals(Me.CIDField, value) <> true) Then
                    Me.CIDField = value
                    ' The field is updated before the event is raised, so handlers that read CID
                    ' see the new value.
                    Me.OnPropertyChanged("CID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mobilaktivasyon() As String
            Get
                Return Me.MobilaktivasyonField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MobilaktivasyonField, value) <> true) Then
                    Me.MobilaktivasyonField = value
                    Me.OnPropertyChanged("Mobilaktivasyon")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServerId() As String
            Get
                Return Me.ServerIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServerIdField, value) <> true) Then
                    Me.ServerIdField = value
                    Me.OnPropertyChanged("ServerId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UYDSdevam() As String
            Get
                Return Me.UYDSdevamField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UYDSdevamField, value) <> true) Then
                    Me.UYDSdevamField = value
                    Me.OnPropertyChanged("UYDSdevam")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Uygulamaaktivasyon() As String
            Get
                Return Me.UygulamaaktivasyonField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UygulamaaktivasyonField, value) <> true) Then
                    Me.UygulamaaktivasyonField = value
                    Me.OnPropertyChanged("Uygulamaaktivasyon")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Uygulamadevam() As String
            Get
                Return Me.UygulamadevamField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UygulamadevamField, value) <> true) Then
                    Me.UygulamadevamField = value
                    Me.OnPropertyChanged("Uygulamadevam")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YDSGuncelvers() As String
            Get
                Return Me.YDSGuncelversField
            End Get
            Set
                If (Object.ReferenceEquals(Me.YDSGuncelversField, value) <> true) Then
                    Me.YDSGuncelversField = value
                    Me.OnPropertyChanged("YDSGuncelvers")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YDSaktivasyon() As String
            Get
                Return Me.YDSaktivasyonField
            End Get
            Set
                If (Object.ReferenceEquals(Me.YDSaktivasyonField, value) <> true) Then
                    Me.YDSaktivasyonField = value
                    Me.OnPropertyChanged("YDSaktivasyon")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property mesaj() As String
            Get
                Return Me.mesajField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mesajField, value) <> true) Then
                    Me.mesajField = value
                    Me.OnPropertyChanged("mesaj")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for the given name. In Visual Basic, RaiseEvent does nothing when
        ''' no handler is attached, so no null check is needed. Because it is Protected, derived
        ''' classes can call it for their own properties.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace


''' <summary>
''' This class sits outside the SelroTor.ZaltaTix namespace block, so it refers to the contract and
''' data types by their full names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public NotInheritable Class YdsServiceClient
    Inherits System.ServiceModel.ClientBase(Of SelroTor.ZaltaTix.YDSServis)
    Implements SelroTor.ZaltaTix.YDSServis
    
    ''' <summary>
    ''' Uses the endpoint configured for the YDSServis contract in the application configuration.
    ''' ClientBase fails when the configuration does not resolve to exactly one such endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, which is needed when several endpoints
    ''' share the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding settings from the named endpoint but sends to remoteAddress instead of the
    ''' configured address. The string is parsed into an endpoint address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client without reading configuration, so the supplied binding must match what the
    ''' service expects.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    Public Function BelgeGetir(ByVal istek As SelroTor.ZaltaTix.TaslakBelgeIstek) As SelroTor.ZaltaTix.BelgeIcerikList() Implements SelroTor.ZaltaTix.YDSServis.BelgeGetir
        ' ClientBase creates and opens the channel on first use, so the first call also opens the
        ' connection. Service faults and communication errors surface here as exceptions.
        Return MyBase.Channel.BelgeGetir(istek)
    End Function
    
    Public Function BelgeGetirAsync(ByVal istek As SelroTor.ZaltaTix.TaslakBelgeIstek) As System.Threading.Tasks.Task(Of SelroTor.ZaltaTix.BelgeIcerikList()) Implements SelroTor.ZaltaTix.YDSServis.BelgeGetirAsync
        ' Returns the channel's task without awaiting it, so service errors appear only when the
        ' caller awaits the result.
        Return MyBase.Channel.BelgeGetirAsync(istek)
    End Function
    
    Public Function VideoListGetir() As SelroTor.ZaltaTix.VideoIcerikList() Implements SelroTor.ZaltaTix.YDSServis.VideoListGetir
        ' Takes no argument and returns the service's array of VideoIcerikList items as
        ' deserialized.
        Return MyBase.Channel.VideoListGetir
    End Function
    
    Public Function VideoListGetirAsync() As System.Threading.Tasks.Task(Of SelroTor.ZaltaTix.VideoIcerikList()) Implements SelroTor.ZaltaTix.YDSServis.VideoListGetirAsync
        Return MyBase.Channel.VideoListGetirAsync
    End Function
    
    ''' <summary>
    ''' Sends the FirmaBilgileri to the service and returns its LisansBilgileri reply. Any member
    ''' the reply omits stays Nothing on the returned object.
    ''' </summary>
    Public Function LisansKontrol(ByVal Firma As SelroTor.ZaltaTix.FirmaBilgileri) As SelroTor.ZaltaTix.LisansBilgileri Implements SelroTor.ZaltaTix.YDSServis.LisansKontrol
        Return MyBase.Channel.LisansKontrol(Firma)
    End Function
    
    ''' <summary>
    ''' The Task form of LisansKontrol: the same request and reply, without blocking the calling
    ''' thread while the service responds.
    ''' </summary>
    Public Function LisansKontrolAsync(ByVal Firma As SelroTor.ZaltaTix.FirmaBilgileri) As System.Threading.Tasks.Task(Of SelroTor.ZaltaTix.LisansBilgileri) Implements SelroTor.ZaltaTix.YDSServis.LisansKontrolAsync
        Return MyBase.Channel.LisansKontrolAsync(Firma)
    End Function
End Class
