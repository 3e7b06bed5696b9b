' Defines two serializable data-contract entities that both derive from BaseEntity and share one
' setter pattern: a property stores the new value and calls OnPropertyChanged with its own name
' only when the value differs from the stored one. SilinenKayit holds an entity id, an entity name
' and a firm id. BaseSecurityEntity holds a user name and a Sifre string. It also lists known
' types so the serializer can read those types wherever BaseSecurityEntity is the declared type.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil
    
    ''' <summary>
    ''' The DataContract name and namespace fix the XML element identity, so renaming the class does
    ''' not change the wire format. Changing either attribute value breaks matching with the other
    ''' side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SilinenKayit", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute()>  _
    Public Class SilinenKayit
        Inherits BaseEntity
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field, in which case it keeps its default of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntityIdField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntityNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirmaIdField As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntityId() As Long
            Get
                Return Me.EntityIdField
            End Get
            Set
                ' Long values are compared by value, so assigning 5 over a stored 5 raises no
                ' change notification.
                If (Me.EntityIdField.Equals(value) <> true) Then
                    Me.EntityIdField = value
                    Me.OnPropertyChanged("EntityId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EntityName() As String
            Get
                Return Me.EntityNameField
            End Get
            Set
                ' Strings are compared by reference, so a different string instance with the same
                ' text still counts as a change and raises the notification. Assigning Nothing
                ' over Nothing does not.
                If (Object.ReferenceEquals(Me.EntityNameField, value) <> true) Then
                    Me.EntityNameField = value
                    Me.OnPropertyChanged("EntityName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirmaId() As Long
            Get
                Return Me.FirmaIdField
            End Get
            Set
                ' Same value check as EntityId: only a different number updates the field and
                ' notifies listeners.
                If (Me.FirmaIdField.Equals(value) <> true) Then
                    Me.FirmaIdField = value
                    Me.OnPropertyChanged("FirmaId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each KnownType entry lets DataContractSerializer deserialize that concrete type where
    ''' BaseSecurityEntity is declared. A type not in this list is rejected in that position.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseSecurityEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SantiyeNot)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.Laboratuvar)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.BetonFirma)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.Imalat)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SantiyeRehber)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.FirmaKullanici)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SantiyeTarih)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.ImalatFoto)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.Hakedis)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.Santiye)),  _
     System.SerializableAttribute()>  _
    Public Class BaseSecurityEntity
        Inherits BaseEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KullaniciAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SifreField As String
        
        ''' <summary>
        ''' Because the DataMember is on this class, KullaniciAdi is serialized with every listed
        ''' known type as well.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KullaniciAdi() As String
            Get
                Return Me.KullaniciAdiField
            End Get
            Set
                ' Reference comparison, as in EntityName: equal text held in a new instance still
                ' triggers OnPropertyChanged.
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
                ' Same reference check as KullaniciAdi, so listeners hear about Sifre only when a
                ' different instance or Nothing is assigned.
                If (Object.ReferenceEquals(Me.SifreField, value) <> true) Then
                    Me.SifreField = value
                    Me.OnPropertyChanged("Sifre")
                End If
            End Set
        End Property
    End Class
End Namespace
