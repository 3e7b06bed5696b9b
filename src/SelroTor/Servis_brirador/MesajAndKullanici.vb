' Defines two data contracts, Mesaj and Kullanici, that inherit from BaseEntity, plus a WCF client
' for the common services contract. Each contract property keeps its value in a private backing
' field. A setter raises OnPropertyChanged with the property's name only when the incoming value
' differs from the stored one. CommonServicesClient sends every call through the channel that
' ClientBase builds from the constructor's endpoint settings, so choose the constructor overload
' before making any call.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
    
    ''' <summary>
    ''' The DataContract name and namespace set the element names on the wire, independent of the
    ''' .NET namespace. Serializable together with OptionalField on the fields also lets
    ''' formatter-based serialization accept payloads that lack some of these fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Mesaj", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute()>  _
    Public Class Mesaj
        Inherits SelroTor.Servis_brirador.BaseEntity
        
        ''' <summary>
        ''' When this field is missing from a formatter payload, it stays Nothing instead of causing
        ''' deserialization to fail. The same applies to every OptionalField below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AliciField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BilgiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GonderenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajTuruField As SelroTor.Servis_brirador.EnumsMesajTuru
        
        ''' <summary>
        ''' DataMember is placed on the property rather than the field, so DataContractSerializer
        ''' reads and writes through this getter and setter. Deserializing can therefore also pass
        ''' through the change check below.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Alici() As String
            Get
                Return Me.AliciField
            End Get
            Set
                ' ReferenceEquals compares string instances, not their text. Assigning an equal
                ' but distinct string still stores it and notifies. Assigning the same instance,
                ' or Nothing over Nothing, does neither.
                If (Object.ReferenceEquals(Me.AliciField, value) <> true) Then
                    Me.AliciField = value
                    Me.OnPropertyChanged("Alici")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Bilgi() As String
            Get
                Return Me.BilgiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BilgiField, value) <> true) Then
                    Me.BilgiField = value
                    Me.OnPropertyChanged("Bilgi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DataID() As String
            Get
                Return Me.DataIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DataIDField, value) <> true) Then
                    Me.DataIDField = value
                    Me.OnPropertyChanged("DataID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Gonderen() As String
            Get
                Return Me.GonderenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GonderenField, value) <> true) Then
                    Me.GonderenField = value
                    Me.OnPropertyChanged("Gonderen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MesajTuru() As SelroTor.Servis_brirador.EnumsMesajTuru
            Get
                Return Me.MesajTuruField
            End Get
            Set
                ' The enum is compared by value through Equals, so setting the member it already
                ' holds changes nothing and raises no notification.
                If (Me.MesajTuruField.Equals(value) <> true) Then
                    Me.MesajTuruField = value
                    Me.OnPropertyChanged("MesajTuru")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' KnownType lets the serializer accept a YapDenRaporKullanici wherever a Kullanici is declared
    ''' in a message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Kullanici", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporKullanici)),  _
     System.SerializableAttribute()>  _
    Public Class Kullanici
        Inherits SelroTor.Servis_brirador.BaseEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KullaniciAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SifreField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KullaniciAdi() As String
            Get
                Return Me.KullaniciAdiField
            End Get
            Set
                ' Uses the same reference-based check as the Mesaj strings, so an equal name held
                ' in a new string instance still raises the notification.
                If (Object.ReferenceEquals(Me.KullaniciAdiField, value) <> true) Then
                    Me.KullaniciAdiField = value
                    Me.OnPropertyChanged("KullaniciAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sifre() As String
            Get
                Return Me.SifreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SifreField, value) <> true) Then
                    Me.SifreField = value
                    Me.OnPropertyChanged("Sifre")
                End If
            End Set
        End Property
    End Class
End Namespace


''' <summary>
''' A sealed client proxy that adds no logic of its own: each member returns exactly what the
''' ClientBase channel returns for the ICommonServices operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public NotInheritable Class CommonServicesClient
    Inherits System.ServiceModel.ClientBase(Of SelroTor.Servis_brirador.ICommonServices)
    Implements SelroTor.Servis_brirador.ICommonServices
    
    ''' <summary>
    ''' With no arguments, the endpoint comes from configuration for this contract. The named
    ''' overloads select a configured endpoint by name, and a remoteAddress argument replaces that
    ''' endpoint's configured address.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and address directly, so this overload does not read an endpoint
    ''' configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Blocks until the reply arrives. Transport errors and service faults are thrown from the
    ''' channel rather than returned inside the result.
    ''' </summary>
    Public Function ServerTime() As SelroTor.Servis_brirador.SonucOfdateTime Implements SelroTor.Servis_brirador.ICommonServices.ServerTime
        Return MyBase.Channel.ServerTime
    End Function
    
    ''' <summary>
    ''' Returns the channel's task without awaiting it, so any exception appears only when the
    ''' caller awaits or inspects the task.
    ''' </summary>
    Public Function ServerTimeAsync() As System.Threading.Tasks.Task(Of SelroTor.Servis_brirador.SonucOfdateTime) Implements SelroTor.Servis_brirador.ICommonServices.ServerTimeAsync
        Return MyBase.Channel.ServerTimeAsync
    End Function
    
    ''' <summary>
    ''' An endpoint that cannot be reached raises an exception from the channel; it does not produce
    ''' False, so callers treating this as a health check need to catch exceptions.
    ''' </summary>
    Public Function PingService() As Boolean Implements SelroTor.Servis_brirador.ICommonServices.PingService
        Return MyBase.Channel.PingService
    End Function
    
    Public Function PingServiceAsync() As System.Threading.Tasks.Task(Of Boolean) Implements SelroTor.Servis_brirador.ICommonServices.PingServiceAsync
        Return MyBase.Channel.PingServiceAsync
    End Function
End Class
