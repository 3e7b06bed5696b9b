' Holds two data-transfer classes whose properties are exchanged with a service through
' data-contract serialization. YapDenRaporKullanici extends Kullanici with six nullable timestamps
' plus an enum-typed and a nullable integer type value. SonucOfdateTime extends Sonuc with a
' single Date value. Every setter follows the same pattern: it compares the incoming value with
' its backing field, and only when they differ does it store the value and call the inherited
' OnPropertyChanged with the property's own name. Because of that check, assigning the current
' value again raises nothing.
Option Strict Off
Option Explicit On

Imports App.Forms
Imports System.Runtime.Serialization

Namespace Global.SelroTor.Servis_brirador
''' <summary>
''' The contract name and namespace in the attribute, not the class name, are what the serializer
''' matches on the wire, so renaming the class is harmless but editing the attribute breaks
''' compatibility with the service. DebuggerStepThrough makes the debugger skip over these
''' accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="YapDenRaporKullanici", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor")>  _
Public Class YapDenRaporKullanici
    Inherits Kullanici
    
    ''' <summary>
    ''' OptionalField lets the Serializable path read a stream that lacks this field, leaving it at
    ''' its default of Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SonIslemZamaniBetonField As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SonIslemZamaniCelikField As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SonIslemZamaniKarotField As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SonIslemZamaniNumuneNoField As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SonIslemZamaniRaporField As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SonIslemZamaniYapiField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Unlike the timestamps, this is not nullable, so an absent value deserializes to the enum's
    ''' zero value rather than Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TurEnumField As EnumsKullaniciTuru
    
    ''' <summary>
    ''' Kept separately from TurEnum; nothing here keeps the two in step, so setting one leaves the
    ''' other unchanged.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TuruField As System.Nullable(Of Integer)
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SonIslemZamaniBeton() As System.Nullable(Of Date)
        Get
            Return Me.SonIslemZamaniBetonField
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal, so clearing an already-empty
            ' timestamp stores nothing and sends no notification, while changing Nothing to a
            ' value, or a value to Nothing, does notify.
            If (Me.SonIslemZamaniBetonField.Equals(value) <> true) Then
                Me.SonIslemZamaniBetonField = value
                Me.OnPropertyChanged("SonIslemZamaniBeton")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SonIslemZamaniCelik() As System.Nullable(Of Date)
        Get
            Return Me.SonIslemZamaniCelikField
        End Get
        Set
            If (Me.SonIslemZamaniCelikField.Equals(value) <> true) Then
                Me.SonIslemZamaniCelikField = value
                Me.OnPropertyChanged("SonIslemZamaniCelik")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SonIslemZamaniKarot() As System.Nullable(Of Date)
        Get
            Return Me.SonIslemZamaniKarotField
        End Get
        Set
            If (Me.SonIslemZamaniKarotField.Equals(value) <> true) Then
                Me.SonIslemZamaniKarotField = value
                Me.OnPropertyChanged("SonIslemZamaniKarot")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SonIslemZamaniNumuneNo() As System.Nullable(Of Date)
        Get
            Return Me.SonIslemZamaniNumuneNoField
        End Get
        Set
            If (Me.SonIslemZamaniNumuneNoField.Equals(value) <> true) Then
                Me.SonIslemZamaniNumuneNoField = value
                Me.OnPropertyChanged("SonIslemZamaniNumuneNo")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SonIslemZamaniRapor() As System.Nullable(Of Date)
        Get
            Return Me.SonIslemZamaniRaporField
        End Get
        Set
            If (Me.SonIslemZamaniRaporField.Equals(value) <> true) Then
                Me.SonIslemZamaniRaporField = value
                Me.OnPropertyChanged("SonIslemZamaniRapor")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SonIslemZamaniYapi() As System.Nullable(Of Date)
        Get
            Return Me.SonIslemZamaniYapiField
        End Get
        Set
            ' The field is written before the notification, so a handler that reads
            ' SonIslemZamaniYapi sees the new value.
            If (Me.SonIslemZamaniYapiField.Equals(value) <> true) Then
                Me.SonIslemZamaniYapiField = value
                Me.OnPropertyChanged("SonIslemZamaniYapi")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TurEnum() As EnumsKullaniciTuru
        Get
            Return Me.TurEnumField
        End Get
        Set
            ' Compares enum values, so assigning the member the field already holds raises no
            ' change notice.
            If (Me.TurEnumField.Equals(value) <> true) Then
                Me.TurEnumField = value
                Me.OnPropertyChanged("TurEnum")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Turu() As System.Nullable(Of Integer)
        Get
            Return Me.TuruField
        End Get
        Set
            ' Nothing to Nothing counts as equal, and so does 3 to 3, but Nothing to 0 counts as a
            ' change because an empty Nullable does not equal a value.
            If (Me.TuruField.Equals(value) <> true) Then
                Me.TuruField = value
                Me.OnPropertyChanged("Turu")
            End If
        End Set
    End Property
End Class

''' <summary>
''' Wraps a non-nullable Date result in the Sonuc base type, under its own wire contract name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfdateTime", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
Public Class SonucOfdateTime
    Inherits Sonuc
    
    ''' <summary>
    ''' Because Date is a value type, a missing member leaves this at Date's default value, not
    ''' Nothing, so callers cannot tell an unset result from that default.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DegerField As Date
    
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Deger() As Date
        Get
            Return Me.DegerField
        End Get
        Set
            ' Equal Date values, including two defaults, produce no OnPropertyChanged call.
            If (Me.DegerField.Equals(value) <> true) Then
                Me.DegerField = value
                Me.OnPropertyChanged("Deger")
            End If
        End Set
    End Property
End Class
End Namespace
