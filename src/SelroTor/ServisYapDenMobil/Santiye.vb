Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil
    
    ''' <summary>
    ''' Holds one Santiye data-contract record, carrying text, whole-number, nullable-number and
    ''' identifier values between the service and its client. Each value lives in a private backing
    ''' field and is exposed through a property marked as a data member, so the data-contract
    ''' serializer reads and writes it under the property's name. Every setter first compares the
    ''' incoming value with the stored one. Only on a difference does it store the value and then
    ''' call OnPropertyChanged, inherited from BaseSecurityEntity, with the property's name. The
    ''' class is also marked serializable, so its fields can be persisted directly.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Santiye", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class Santiye
        Inherits SelroTor.ServisYapDenMobil.BaseSecurityEntity
        
        ''' <summary>
        ''' OptionalField lets field-based serialization load data that lacks this field, leaving it
        ''' at its default (Nothing for a String). Every backing field below carries the same
        ''' attribute, so any of them can be absent from stored data.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdaParselField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdresField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelediyeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DenetimYuzdeField As Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EkBilgiField As String
        
        ''' <summary>
        ''' Not nullable: an instance whose IlId was never set, or data that omits it, holds 0
        ''' rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlIdField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InsaatAlaniField As Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsinSuresiAyField As Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KismiAlanField As Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KoordinatField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MuteahhitField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SeviyeField As Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SinifGrupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YapiSahibiField As String
        
        ''' <summary>
        ''' Like IlId, this is a plain Integer, so its absence reads as 0 and cannot be told apart
        ''' from a real 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YibfNoField As Integer
        
        ''' <summary>
        ''' The data-member mark is on the property, not the field, so deserializing through the
        ''' data-contract serializer assigns through this setter. Each incoming value that differs
        ''' from the stored default therefore raises a change notification. The wire name is the
        ''' property name, so renaming the property changes the contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdaParsel() As String
            Get
                Return Me.AdaParselField
            End Get
            Set
                ' Compares references, not text. Assigning a different String instance with the
                ' same characters, such as one built by concatenation, still counts as a change
                ' and notifies. Assigning Nothing over Nothing does not. Every String setter below
                ' uses this same test.
                If (Object.ReferenceEquals(Me.AdaParselField, value) <> True) Then
                    Me.AdaParselField = value
                    ' The field is written before the notification, so any code run by
                    ' OnPropertyChanged that reads AdaParsel already sees the new value. Swapping
                    ' the two lines would give it the old one.
                    Me.OnPropertyChanged("AdaParsel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Adi() As String
            Get
                Return Me.AdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdiField, value) <> True) Then
                    Me.AdiField = value
                    Me.OnPropertyChanged("Adi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Adres() As String
            Get
                Return Me.AdresField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdresField, value) <> True) Then
                    Me.AdresField = value
                    Me.OnPropertyChanged("Adres")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Belediye() As String
            Get
                Return Me.BelediyeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BelediyeField, value) <> True) Then
                    Me.BelediyeField = value
                    Me.OnPropertyChanged("Belediye")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DenetimYuzde() As Nullable(Of Decimal)
            Get
                Return Me.DenetimYuzdeField
            End Get
            Set
                ' Nullable(Of Decimal).Equals compares by value and treats two Nothing values as
                ' equal. Nothing to Nothing is no change, and Nothing to 0D is a change. Going
                ' from 1.0D to 1.00D counts as equal, because Decimal equality ignores trailing
                ' zeros, so nothing is stored and the field keeps the scale of 1.0.
                If (Me.DenetimYuzdeField.Equals(value) <> True) Then
                    Me.DenetimYuzdeField = value
                    Me.OnPropertyChanged("DenetimYuzde")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EkBilgi() As String
            Get
                Return Me.EkBilgiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EkBilgiField, value) <> True) Then
                    Me.EkBilgiField = value
                    Me.OnPropertyChanged("EkBilgi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlId() As Long
            Get
                Return Me.IlIdField
            End Get
            Set
                ' Value comparison on a Long: setting 7 while 7 is stored skips both the store and
                ' the notification. A fresh instance starts at 0, so a first assignment of 0 also
                ' notifies nothing.
                If (Me.IlIdField.Equals(value) <> True) Then
                    Me.IlIdField = value
                    Me.OnPropertyChanged("IlId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InsaatAlani() As Nullable(Of Integer)
            Get
                Return Me.InsaatAlaniField
            End Get
            Set
                ' Same rule as DenetimYuzde: clearing to Nothing from 120 notifies, while setting
                ' 120 again does not.
                If (Me.InsaatAlaniField.Equals(value) <> True) Then
                    Me.InsaatAlaniField = value
                    Me.OnPropertyChanged("InsaatAlani")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsinSuresiAy() As Nullable(Of Integer)
            Get
                Return Me.IsinSuresiAyField
            End Get
            Set
                If (Me.IsinSuresiAyField.Equals(value) <> True) Then
                    Me.IsinSuresiAyField = value
                    Me.OnPropertyChanged("IsinSuresiAy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KismiAlan() As Nullable(Of Integer)
            Get
                Return Me.KismiAlanField
            End Get
            Set
                ' Same rule as DenetimYuzde: going from Nothing to 0 notifies, because the two
                ' values differ.
                If (Me.KismiAlanField.Equals(value) <> True) Then
                    Me.KismiAlanField = value
                    Me.OnPropertyChanged("KismiAlan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Koordinat() As String
            Get
                Return Me.KoordinatField
            End Get
            Set
                ' Reference test as in AdaParsel: a coordinate string rebuilt with identical text
                ' still notifies, while the same instance set again does not.
                If (Object.ReferenceEquals(Me.KoordinatField, value) <> True) Then
                    Me.KoordinatField = value
                    Me.OnPropertyChanged("Koordinat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Muteahhit() As String
            Get
                Return Me.MuteahhitField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MuteahhitField, value) <> True) Then
                    Me.MuteahhitField = value
                    Me.OnPropertyChanged("Muteahhit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Seviye() As Nullable(Of Integer)
            Get
                Return Me.SeviyeField
            End Get
            Set
                ' Value test on a nullable Integer: going from 3 to Nothing notifies, and going
                ' from Nothing to Nothing does not.
                If (Me.SeviyeField.Equals(value) <> True) Then
                    Me.SeviyeField = value
                    Me.OnPropertyChanged("Seviye")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SinifGrup() As String
            Get
                Return Me.SinifGrupField
            End Get
            Set
                ' Reference test as in AdaParsel, so an empty string replacing Nothing counts as a
                ' change.
                If (Object.ReferenceEquals(Me.SinifGrupField, value) <> True) Then
                    Me.SinifGrupField = value
                    Me.OnPropertyChanged("SinifGrup")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YapiSahibi() As String
            Get
                Return Me.YapiSahibiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.YapiSahibiField, value) <> True) Then
                    Me.YapiSahibiField = value
                    Me.OnPropertyChanged("YapiSahibi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YibfNo() As Integer
            Get
                Return Me.YibfNoField
            End Get
            Set
                ' Plain Integer compared by value. As with IlId, a fresh instance holds 0, so
                ' setting 0 first raises no notification.
                If (Me.YibfNoField.Equals(value) <> True) Then
                    Me.YibfNoField = value
                    Me.OnPropertyChanged("YibfNo")
                End If
            End Set
        End Property
    End Class
    
End Namespace
