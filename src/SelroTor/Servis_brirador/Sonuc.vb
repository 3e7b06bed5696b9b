' Defines the result envelope a service returns, serialized with DataContractSerializer as the
' contract named Sonuc, plus one derived contract that adds a typed Deger payload. The KnownType
' list on the base lets a member declared as Sonuc carry any listed derived contract, so the
' serializer can pick the concrete class from the type marker in the incoming XML. Every data
' member setter stores the value and raises PropertyChanged only when it differs, so bound UI sees
' one notification per real change. ExtensionData holds members the contract does not declare, so
' they survive a read-modify-write round trip.
Option Strict On
Option Explicit On

Imports App.Forms
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Global.SelroTor.Servis_brirador
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Sonuc", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfYapDenRaporRaporD3WTrpqc)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfYapDenRaporYapiD3WTrpqc)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfYapDenRaporCelikD3WTrpqc)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfYapDenRaporLabsD3WTrpqc)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfdateTime)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfYapDenRaporKarotD3WTrpqc)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfYapDenRaporMusteriD3WTrpqc)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfYapDenRaporBetonD3WTrpqc)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfYapDenRaporKullaniciD3WTrpqc)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SonucOfArrayOfYapDenRaporNumunenoD3WTrpqc))>  _
    Partial Public Class Sonuc
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Skipped by formatter serialization under the Serializable attribute. Data contract
        ''' serialization reaches these unknown members through the ExtensionData property instead,
        ''' via IExtensibleDataObject.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter stream that lacks this field still deserialize, leaving
        ''' the default value: Nothing for strings, False for Booleans and 0 for Kod.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AciklamaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BasariliField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KodField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogMailGonderField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MesajField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProgramiKapatField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShowMesajField As Boolean
        
        ''' <summary>
        ''' Hidden from property grids because it holds opaque serializer data rather than a
        ''' user-facing value.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning an equal string held
                ' in a different instance still overwrites the field and raises the event, while
                ' Nothing replaced by Nothing raises nothing.
                If (Object.ReferenceEquals(Me.AciklamaField, value) <> true) Then
                    Me.AciklamaField = value
                    Me.OnPropertyChanged("Aciklama")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Basarili() As Boolean
            Get
                Return Me.BasariliField
            End Get
            Set
                ' Booleans compare by value, so setting Basarili to its current value is silent.
                ' Only a True/False flip notifies.
                If (Me.BasariliField.Equals(value) <> true) Then
                    Me.BasariliField = value
                    Me.OnPropertyChanged("Basarili")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Name maps the Code property to the wire element Kod. Renaming the property leaves the
        ''' message unchanged, but changing Name would stop values from matching what the service
        ''' sends.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Name:="Kod")>  _
        Public Property Code() As Integer
            Get
                Return Me.KodField
            End Get
            Set
                If (Me.KodField.Equals(value) <> true) Then
                    Me.KodField = value
                    ' The change is announced as the property name Code, not as the wire name
                    ' "Kod", so a handler filtering on PropertyName must test for "Code".
                    Me.OnPropertyChanged("Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LogMailGonder() As Boolean
            Get
                Return Me.LogMailGonderField
            End Get
            Set
                If (Me.LogMailGonderField.Equals(value) <> true) Then
                    Me.LogMailGonderField = value
                    Me.OnPropertyChanged("LogMailGonder")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mesaj() As String
            Get
                Return Me.MesajField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MesajField, value) <> true) Then
                    Me.MesajField = value
                    Me.OnPropertyChanged("Mesaj")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProgramiKapat() As Boolean
            Get
                Return Me.ProgramiKapatField
            End Get
            Set
                If (Me.ProgramiKapatField.Equals(value) <> true) Then
                    Me.ProgramiKapatField = value
                    Me.OnPropertyChanged("ProgramiKapat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShowMesaj() As Boolean
            Get
                Return Me.ShowMesajField
            End Get
            Set
                If (Me.ShowMesajField.Equals(value) <> true) Then
                    Me.ShowMesajField = value
                    Me.OnPropertyChanged("ShowMesaj")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the name of the property that changed. A raise with no subscribers does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived result classes raise notifications through the same event, as
        ''' the Deger setter does.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfYapDenRaporKullaniciD3WTrpqc", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Partial Public Class SonucOfYapDenRaporKullaniciD3WTrpqc
        Inherits Sonuc
        
        ''' <summary>
        ''' Typed payload of this result. As a derived contract, it is serialized after all the
        ''' Sonuc base members, which come first in the message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As YapDenRaporKullanici
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As YapDenRaporKullanici
            Get
                Return Me.DegerField
            End Get
            Set
                ' Reference comparison again. Assigning a different YapDenRaporKullanici object
                ' with identical contents still replaces the field and notifies, while assigning
                ' the same instance again does not.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
End Namespace
