' Defines the result objects a WCF data-contract service returns: a base result with a success
' flag, code, messages and client-control flags, and subclasses that add a typed Deger payload.
' Each property setter compares the new value with the stored one and, only on a change, stores it
' and raises PropertyChanged through the shared OnPropertyChanged. The KnownType list on the base
' lets the DataContractSerializer build the derived result types when a member is declared as
' Sonuc. ExtensionData holds members the contract does not know, so they survive a read-then-write
' round trip.
Option Strict On
Option Explicit On

Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper", Name:="Sonuc"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfArrayOfSilinenKayitOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfArrayOfSantiyeNotOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfArrayOfLaboratuvarOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfArrayOfFirmaKullaniciOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfArrayOfImalatOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfArrayOfImalatFotoOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfArrayOfBetonFirmaOF0CRfDP)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOflong)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfdateTime)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.ServisYapDenMobil.SonucOfstring))>  _
    Partial Public Class Sonuc
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from formatter serialization enabled by SerializableAttribute; the
        ''' data-contract serializer reaches this value only through the ExtensionData property
        ''' instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter read a stream that lacks this field; the field then keeps
        ''' its default (Nothing for strings, False for Booleans, 0 for numbers).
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
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HataBilgisiField As String
        
        ''' <summary>
        ''' The serializer fills this during deserialization with any incoming members not mapped to
        ''' a DataMember and writes them back out when the object is serialized again.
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
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, so assigning an equal string held in a
                ' different instance still counts as a change and raises the event, while Nothing
                ' to Nothing raises nothing.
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
                ' Value comparison: assigning True when the flag is already True stores nothing
                ' and raises no event; False to True raises "Basarili".
                If (Me.BasariliField.Equals(value) <> true) Then
                    Me.BasariliField = value
                    Me.OnPropertyChanged("Basarili")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' On the wire the member is named "Kod" while code uses Code, so renaming either side
        ''' breaks a different consumer: the contract or the bindings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Name:="Kod")>  _
        Public Property Code() As Integer
            Get
                Return Me.KodField
            End Get
            Set
                If (Me.KodField.Equals(value) <> true) Then
                    Me.KodField = value
                    ' The notification carries the property name "Code", not the wire name "Kod",
                    ' because bindings and listeners match on the property name.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HataBilgisi() As String
            Get
                Return Me.HataBilgisiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HataBilgisiField, value) <> true) Then
                    Me.HataBilgisiField = value
                    Me.OnPropertyChanged("HataBilgisi")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by OnPropertyChanged only; no setter raises it unless the stored value actually
        ''' changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the derived result classes can raise notifications for their own Deger
        ''' property.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden backing field of the event; copying it to a local
            ' means a subscriber removed on another thread between the check and the call cannot
            ' leave a Nothing delegate to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper", Name:="SonucOflong"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SonucOflong
        Inherits SelroTor.ServisYapDenMobil.Sonuc
        
        ''' <summary>
        ''' Stays 0 when the incoming message carries no Deger, which cannot be told apart from a
        ''' real value of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Long
            Get
                Return Me.DegerField
            End Get
            Set
                ' Example: with Deger at 5, assigning 5 does nothing; assigning 7 stores 7 and
                ' raises "Deger".
                If (Me.DegerField.Equals(value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper", Name:="SonucOfArrayOfFirmaKulla"& _ 
        "niciOF0CRfDP"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SonucOfArrayOfFirmaKullaniciOF0CRfDP
        Inherits SelroTor.ServisYapDenMobil.Sonuc
        
        ''' <summary>
        ''' Stays Nothing when the message omits Deger; an empty array and a missing one are
        ''' therefore different states for callers to check.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SelroTor.ServisYapDenMobil.FirmaKullanici
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SelroTor.ServisYapDenMobil.FirmaKullanici()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Arrays are compared by reference, so assigning the same array instance again
                ' raises nothing even if its elements were edited; element changes are never
                ' reported, only replacement of the whole array.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
End Namespace
