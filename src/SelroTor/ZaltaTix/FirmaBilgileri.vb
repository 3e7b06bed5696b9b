' Defines a data contract that carries a set of text values and one timestamp between this program
' and a service. It can be serialized two ways: by the data contract serializer through its
' properties, or by field-based serialization through its private fields. Each property wraps one
' private backing field. Its setter stores a changed value, then calls OnPropertyChanged, which
' raises PropertyChanged so bound views refresh. Setters do no validation, so any string,
' including Nothing, is accepted. Members in incoming data that the class does not declare are
' held in ExtensionData and written back on the next serialization, so they survive a
' read-then-write round trip.
Option Strict On
Option Explicit On

Imports App.Forms
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace Global.SelroTor.ZaltaTix
    
    ''' <summary>
    ''' The contract name and namespace given here, not the class or VB namespace, identify the type
    ''' on the wire. They must match what the other side of the service expects, and changing either
    ''' stops incoming messages from deserializing into this type. DebuggerStepThrough makes the
    ''' debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FirmaBilgileri", [Namespace]:="http://schemas.datacontract.org/2004/07/YapDenYDSServis"),  _
     System.SerializableAttribute()>  _
    Public Class FirmaBilgileri
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members from incoming data that match no DataMember here. NonSerialized keeps it
        ''' out of field-based serialization, where only the fields below are written.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization succeed when a stream lacks this field,
        ''' leaving it Nothing. The same holds for every backing field below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdresField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgenoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DravatraIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EpostaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaDurumField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaTipField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InstancenameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SehirField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SqlversiyonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SunucuIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TelField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnvanField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrunAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrunversiyonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VdaireField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VnoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YDSaktivasyonField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YetkiliField As String
        
        ''' <summary>
        ''' Unlike the string fields, this is a value type, so when absent from incoming data it
        ''' stays at the default Date value rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private zamanField As Date
        
        ''' <summary>
        ''' Raised only through OnPropertyChanged, after a setter has stored a value that its
        ''' comparison treats as different.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The data contract serializer fills this on read and writes its contents back on write.
        ''' Setting it to Nothing discards the unknown members, so they are lost on the next send.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember without a Name uses the property name as the element name, so renaming a
        ''' property changes the wire format. Members without an Order are written in alphabetical
        ''' order by name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Adres() As String
            Get
                Return Me.AdresField
            End Get
            Set
                ' ReferenceEquals compares string instances, not text. Assigning Nothing over
                ' Nothing, or the same instance again, raises nothing. A different instance
                ' holding the same text, such as a freshly read "A" over a stored "A", is stored
                ' and still raises the event.
                If (Object.ReferenceEquals(Me.AdresField, value) <> true) Then
                    Me.AdresField = value
                    ' The event is raised after the assignment so handlers that read Adres see the
                    ' new value. The name string must match the property name exactly or bindings
                    ' on that property will not refresh.
                    Me.OnPropertyChanged("Adres")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Belgeno() As String
            Get
                Return Me.BelgenoField
            End Get
            Set
                ' Follows the same compare, store, notify sequence as Adres, passing its own
                ' property name; every string property below does the same.
                If (Object.ReferenceEquals(Me.BelgenoField, value) <> true) Then
                    Me.BelgenoField = value
                    Me.OnPropertyChanged("Belgeno")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DravatraId() As String
            Get
                Return Me.DravatraIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DravatraIdField, value) <> true) Then
                    Me.DravatraIdField = value
                    Me.OnPropertyChanged("DravatraId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Eposta() As String
            Get
                Return Me.EpostaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EpostaField, value) <> true) Then
                    Me.EpostaField = value
                    Me.OnPropertyChanged("Eposta")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaDurum() As String
            Get
                Return Me.FirmaDurumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirmaDurumField, value) <> true) Then
                    Me.FirmaDurumField = value
                    Me.OnPropertyChanged("FirmaDurum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaTip() As String
            Get
                Return Me.FirmaTipField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirmaTipField, value) <> true) Then
                    Me.FirmaTipField = value
                    Me.OnPropertyChanged("FirmaTip")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Instancename() As String
            Get
                Return Me.InstancenameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InstancenameField, value) <> true) Then
                    Me.InstancenameField = value
                    ' Listeners match on this literal, so a setter passing another property's name
                    ' would refresh the wrong binding while this one goes stale.
                    Me.OnPropertyChanged("Instancename")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sehir() As String
            Get
                Return Me.SehirField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SehirField, value) <> true) Then
                    Me.SehirField = value
                    Me.OnPropertyChanged("Sehir")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sqlversiyon() As String
            Get
                Return Me.SqlversiyonField
            End Get
            Set
                ' Stored as text like every other field here, so no format is checked or enforced
                ' on assignment.
                If (Object.ReferenceEquals(Me.SqlversiyonField, value) <> true) Then
                    Me.SqlversiyonField = value
                    Me.OnPropertyChanged("Sqlversiyon")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SunucuId() As String
            Get
                Return Me.SunucuIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SunucuIdField, value) <> true) Then
                    Me.SunucuIdField = value
                    Me.OnPropertyChanged("SunucuId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tel() As String
            Get
                Return Me.TelField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TelField, value) <> true) Then
                    Me.TelField = value
                    Me.OnPropertyChanged("Tel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Unvan() As String
            Get
                Return Me.UnvanField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UnvanField, value) <> true) Then
                    Me.UnvanField = value
                    Me.OnPropertyChanged("Unvan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UrunAdi() As String
            Get
                Return Me.UrunAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UrunAdiField, value) <> true) Then
                    Me.UrunAdiField = value
                    Me.OnPropertyChanged("UrunAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Urunversiyon() As String
            Get
                Return Me.UrunversiyonField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UrunversiyonField, value) <> true) Then
                    Me.UrunversiyonField = value
                    Me.OnPropertyChanged("Urunversiyon")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Vdaire() As String
            Get
                Return Me.VdaireField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VdaireField, value) <> true) Then
                    Me.VdaireField = value
                    Me.OnPropertyChanged("Vdaire")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Vno() As String
            Get
                Return Me.VnoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VnoField, value) <> true) Then
                    Me.VnoField = value
                    Me.OnPropertyChanged("Vno")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YDSaktivasyon() As String
            Get
                Return Me.YDSaktivasyonField
            End Get
            Set
                ' As with the other string setters, reassigning equal text from a new instance
                ' still notifies listeners, so handlers should tolerate repeated events.
                If (Object.ReferenceEquals(Me.YDSaktivasyonField, value) <> true) Then
                    Me.YDSaktivasyonField = value
                    Me.OnPropertyChanged("YDSaktivasyon")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Yetkili() As String
            Get
                Return Me.YetkiliField
            End Get
            Set
                If (Object.ReferenceEquals(Me.YetkiliField, value) <> true) Then
                    Me.YetkiliField = value
                    Me.OnPropertyChanged("Yetkili")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property zaman() As Date
            Get
                Return Me.zamanField
            End Get
            Set
                ' Date is compared with Equals, which compares tick values, so setting the same
                ' moment twice raises no event. A new instance starts at the default Date, so
                ' assigning that value first also raises none.
                If (Me.zamanField.Equals(value) <> true) Then
                    Me.zamanField = value
                    Me.OnPropertyChanged("zaman")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Central raise point for every setter. RaiseEvent does nothing when no handler is
        ''' attached, so no null check is needed, and Protected lets a derived class notify for its
        ''' own properties.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the calling thread, so a setter returns only after
            ' every handler finishes. An exception thrown by a handler propagates out of the
            ' setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
