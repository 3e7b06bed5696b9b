' Defines two data-contract entity classes exchanged with a service: FirmaKullanici carries a
' user's name, phone, e-mail, permission text and the two numeric ids linking it to a firm and a
' user, and BaseEntity supplies the shared Id, extension data and change notification. Every
' property setter stores its value only when it differs from the current one and then calls
' OnPropertyChanged, so bound listeners hear about real changes only. FirmaKullanici reaches
' BaseEntity's members through its BaseSecurityEntity base.
Option Explicit On
Option Strict On

Imports App.Forms
Imports System.Runtime.Serialization

Namespace Global.SelroTor.ServisYapDenMobil

    ''' <summary>
    ''' The contract Name and Namespace fix the wire names the serializer reads and writes, so
    ''' renaming this class alone leaves the serialized form unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.SerializableAttribute(),
     DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="FirmaKullanici")>
    Public Class FirmaKullanici
        Inherits BaseSecurityEntity

        ''' <summary>
        ''' OptionalField lets a stream that lacks this member still deserialize under the
        ''' Serializable formatter; the field then keeps its default (Nothing for strings, 0 for
        ''' Long).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private AdiSoyadiField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private CepTelField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private EpostaField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private FirmaIdField As Long

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private KullaniciIdField As Long

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private YetkiField As String

        <DataMemberAttribute()>
        Public Property AdiSoyadi() As String
            Get
                Return Me.AdiSoyadiField
            End Get
            Set(ByVal value As String)
                ' Strings are compared by reference, not by text, so assigning a new string with
                ' the same characters still counts as a change and raises the event; assigning
                ' Nothing when the field is already Nothing raises nothing.
                If (Object.ReferenceEquals(Me.AdiSoyadiField, value) = false) Then
                    Me.AdiSoyadiField = value
                    Me.OnPropertyChanged("AdiSoyadi")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property CepTel() As String
            Get
                Return Me.CepTelField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.CepTelField, value) = false) Then
                    Me.CepTelField = value
                    Me.OnPropertyChanged("CepTel")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Eposta() As String
            Get
                Return Me.EpostaField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.EpostaField, value) = false) Then
                    Me.EpostaField = value
                    Me.OnPropertyChanged("Eposta")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property FirmaId() As Long
            Get
                Return Me.FirmaIdField
            End Get
            Set(ByVal value As Long)
                ' Long values are compared by value, so setting FirmaId from 12 to 12 is silent
                ' while 12 to 13 raises "FirmaId".
                If (Me.FirmaIdField.Equals(value) <> true) Then
                    Me.FirmaIdField = value
                    Me.OnPropertyChanged("FirmaId")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property KullaniciId() As Long
            Get
                Return Me.KullaniciIdField
            End Get
            Set(ByVal value As Long)
                If (Me.KullaniciIdField.Equals(value) <> true) Then
                    Me.KullaniciIdField = value
                    Me.OnPropertyChanged("KullaniciId")
                End If
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Yetki() As String
            Get
                Return Me.YetkiField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.YetkiField, value) = false) Then
                    Me.YetkiField = value
                    Me.OnPropertyChanged("Yetki")
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' KnownType entries let DataContractSerializer accept any listed subclass where a BaseEntity
    ''' is declared; a new derived entity sent under the base type must be added here or
    ''' deserialization of it fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="BaseEntity"),
     System.SerializableAttribute(),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SilinenKayit)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Laboratuvar)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(FirmaKullanici)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Imalat)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BetonFirma)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeNot)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeRehber)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Santiye)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BaseSecurityEntity)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SantiyeTarih)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ImalatFoto)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Hakedis))>
    Public Class BaseEntity
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Excluded from Serializable-formatter output; it only serves the data-contract round trip
        ''' through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private IdField As Long

        ''' <summary>
        ''' During data-contract deserialization, members not defined by these classes are stored
        ''' here and written back on reserialization, so data from a newer contract survives a
        ''' read-modify-write cycle.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMemberAttribute()>
        Public Property Id() As Long
            Get
                Return Me.IdField
            End Get
            Set(ByVal value As Long)
                ' Same pattern as the other value setters: Id 5 to 5 raises nothing, 5 to 7 raises
                ' "Id".
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.OnPropertyChanged("Id")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed must match the property name exactly, because binding listeners use it
        ''' to find which property to refresh; RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
