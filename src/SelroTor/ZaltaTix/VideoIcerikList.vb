' Holds one video content record that is exchanged with a service through data-contract
' serialization and is also bindable, because it raises change notifications. Each value lives in
' a private field that is marked optional for serialization. A public property marked as a data
' member wraps each field. Each setter writes its field and raises PropertyChanged only when the
' incoming value differs from the stored one. Members that this class does not declare are kept in
' ExtensionData, so they survive a read-modify-write round trip.
Imports App.Forms
Namespace Global.SelroTor.ZaltaTix
''' <summary>
''' The contract name and namespace must match what the service sends, or the serializer will not
''' map incoming elements onto this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ValneLixYDSServis", Name:="VideoIcerikList"),  _
 System.SerializableAttribute()>  _
Public Class VideoIcerikList
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field is excluded from binary serialization, so data kept for round-tripping is only
    ''' carried by the data contract serializer, not by the formatter that honours
    ''' SerializableAttribute.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalField lets the binary formatter read streams that lack this field, leaving it at its
    ''' default instead of failing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AdresField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BaslikField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GrupField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IcerikField As String
    
    ''' <summary>
    ''' When the field is absent from the stream, Id stays 0, the Integer default.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IdField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private KodField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MenudeGosterField As String
    
    ''' <summary>
    ''' An absent value leaves YayinTarihi at the Date default rather than Nothing, because Date is
    ''' a value type.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private YayinTarihiField As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private YoutubeField As String
    
    ''' <summary>
    ''' Raised by OnPropertyChanged only, after a setter has stored a different value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The serializer fills and reads this property to carry members it could not match, so
    ''' replacing it discards them.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Adres() As String
        Get
            Return Me.AdresField
        End Get
        Set
            ' Strings are compared by reference, not text. Assigning the same instance, or Nothing
            ' over Nothing, raises no event. An equal but separate string instance still counts as
            ' a change and notifies.
            If (Object.ReferenceEquals(Me.AdresField, value) <> true) Then
                Me.AdresField = value
                Me.OnPropertyChanged("Adres")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Baslik() As String
        Get
            Return Me.BaslikField
        End Get
        Set
            If (Object.ReferenceEquals(Me.BaslikField, value) <> true) Then
                Me.BaslikField = value
                Me.OnPropertyChanged("Baslik")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Grup() As String
        Get
            Return Me.GrupField
        End Get
        Set
            If (Object.ReferenceEquals(Me.GrupField, value) <> true) Then
                Me.GrupField = value
                Me.OnPropertyChanged("Grup")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Icerik() As String
        Get
            Return Me.IcerikField
        End Get
        Set
            If (Object.ReferenceEquals(Me.IcerikField, value) <> true) Then
                Me.IcerikField = value
                Me.OnPropertyChanged("Icerik")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Id() As Integer
        Get
            Return Me.IdField
        End Get
        Set
            ' Integer.Equals compares values, so setting 5 over 5 stores nothing and raises
            ' nothing.
            If (Me.IdField.Equals(value) <> true) Then
                Me.IdField = value
                Me.OnPropertyChanged("Id")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Kod() As Integer
        Get
            Return Me.KodField
        End Get
        Set
            If (Me.KodField.Equals(value) <> true) Then
                Me.KodField = value
                Me.OnPropertyChanged("Kod")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MenudeGoster() As String
        Get
            Return Me.MenudeGosterField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MenudeGosterField, value) <> true) Then
                Me.MenudeGosterField = value
                Me.OnPropertyChanged("MenudeGoster")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property YayinTarihi() As Date
        Get
            Return Me.YayinTarihiField
        End Get
        Set
            ' Date.Equals compares ticks only, so a value that differs only in Kind is treated as
            ' unchanged and is not stored.
            If (Me.YayinTarihiField.Equals(value) <> true) Then
                Me.YayinTarihiField = value
                Me.OnPropertyChanged("YayinTarihi")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Youtube() As String
        Get
            Return Me.YoutubeField
        End Get
        Set
            ' Same reference check as the other string setters: only a different instance or a
            ' switch to or from Nothing notifies.
            If (Object.ReferenceEquals(Me.YoutubeField, value) <> true) Then
                Me.YoutubeField = value
                Me.OnPropertyChanged("Youtube")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached. The name passed must match the property
    ''' name exactly for bindings to refresh.
    ''' </summary>
    Protected Sub OnPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
