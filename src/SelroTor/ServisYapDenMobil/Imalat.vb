' Defines two serializable data-contract records, Imalat and ImalatFoto, that are exchanged with a
' service as XML. Each public property wraps a private backing field. A setter writes the field
' and calls the inherited OnPropertyChanged with the property's own name only when the incoming
' value differs from the stored one, so listeners hear about real changes and not about repeated
' assignments. No property reads or depends on another, so callers may set them in any order. What
' counts as "different" varies with the field's type, as noted at each kind of comparison.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil
    
    ''' <summary>
    ''' The DataContract Name and Namespace arguments fix the XML element name and namespace used on
    ''' the wire, so they must match the other side. Renaming the class leaves the wire name
    ''' unchanged, but editing these arguments breaks compatibility. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Imalat", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute()>  _
    Public Class Imalat
        Inherits BaseSecurityEntity
        
        ''' <summary>
        ''' OptionalField lets Serializable-based deserialization accept data that lacks this field,
        ''' leaving it at its type default. The same holds for every backing field in both classes,
        ''' so a String field such as this one reads back as Nothing when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AciklamaField As String
        
        ''' <summary>
        ''' Nullable fields read back as Nothing when absent, which keeps "not sent" distinct from
        ''' 0. Compare SantiyeId, which has no such distinction.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BetonFirmaIdField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BetonSinifiField As String
        
        ''' <summary>
        ''' A plain Integer, so a missing value becomes 0 and cannot be told apart from an explicit
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EslemeDurumuField As Integer
        
        ''' <summary>
        ''' A missing value deserializes as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImalatMiField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KaydedenIdField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KoordinatField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LaboratuvarIdField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiktarField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumuneAdediField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Unlike the other Id fields this one is a non-nullable Long, so an unset or missing value
        ''' reads as 0 rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SantiyeIdField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SeviyeField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A non-nullable Date, so when absent it holds Date.MinValue rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TarihField As Date
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a different String
                ' instance with the same text still counts as a change and raises the
                ' notification, while assigning the very same instance does nothing.
                If (Object.ReferenceEquals(Me.AciklamaField, value) <> true) Then
                    Me.AciklamaField = value
                    Me.OnPropertyChanged("Aciklama")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BetonFirmaId() As System.Nullable(Of Long)
            Get
                Return Me.BetonFirmaIdField
            End Get
            Set
                ' Nullable(Of Long).Equals compares by value and treats two empty values as equal.
                ' Setting Nothing over Nothing, or 5 over 5, raises no notification, but going
                ' from 5 to Nothing does.
                If (Me.BetonFirmaIdField.Equals(value) <> true) Then
                    Me.BetonFirmaIdField = value
                    Me.OnPropertyChanged("BetonFirmaId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BetonSinifi() As String
            Get
                Return Me.BetonSinifiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BetonSinifiField, value) <> true) Then
                    Me.BetonSinifiField = value
                    Me.OnPropertyChanged("BetonSinifi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EslemeDurumu() As Integer
            Get
                Return Me.EslemeDurumuField
            End Get
            Set
                ' A value-type comparison: storing 2 when the field already holds 2 skips both the
                ' write and the event.
                If (Me.EslemeDurumuField.Equals(value) <> true) Then
                    Me.EslemeDurumuField = value
                    Me.OnPropertyChanged("EslemeDurumu")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImalatMi() As Boolean
            Get
                Return Me.ImalatMiField
            End Get
            Set
                If (Me.ImalatMiField.Equals(value) <> true) Then
                    Me.ImalatMiField = value
                    Me.OnPropertyChanged("ImalatMi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KaydedenId() As System.Nullable(Of Long)
            Get
                Return Me.KaydedenIdField
            End Get
            Set
                If (Me.KaydedenIdField.Equals(value) <> true) Then
                    Me.KaydedenIdField = value
                    Me.OnPropertyChanged("KaydedenId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Koordinat() As String
            Get
                Return Me.KoordinatField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KoordinatField, value) <> true) Then
                    Me.KoordinatField = value
                    Me.OnPropertyChanged("Koordinat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LaboratuvarId() As System.Nullable(Of Long)
            Get
                Return Me.LaboratuvarIdField
            End Get
            Set
                If (Me.LaboratuvarIdField.Equals(value) <> true) Then
                    Me.LaboratuvarIdField = value
                    Me.OnPropertyChanged("LaboratuvarId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Miktar() As System.Nullable(Of Decimal)
            Get
                Return Me.MiktarField
            End Get
            Set
                ' Decimal equality is numeric, so 1.0 and 1.00 count as equal. Assigning 1.00 over
                ' 1.0 is ignored, even though the stored scale (and thus the serialized text)
                ' would differ.
                If (Me.MiktarField.Equals(value) <> true) Then
                    Me.MiktarField = value
                    Me.OnPropertyChanged("Miktar")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumuneAdedi() As System.Nullable(Of Integer)
            Get
                Return Me.NumuneAdediField
            End Get
            Set
                ' Nothing and 0 are not equal here: setting 0 over Nothing raises the event, and
                ' so does setting Nothing over 0.
                If (Me.NumuneAdediField.Equals(value) <> true) Then
                    Me.NumuneAdediField = value
                    Me.OnPropertyChanged("NumuneAdedi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SantiyeId() As Long
            Get
                Return Me.SantiyeIdField
            End Get
            Set
                If (Me.SantiyeIdField.Equals(value) <> true) Then
                    Me.SantiyeIdField = value
                    Me.OnPropertyChanged("SantiyeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Seviye() As System.Nullable(Of Integer)
            Get
                Return Me.SeviyeField
            End Get
            Set
                If (Me.SeviyeField.Equals(value) <> true) Then
                    Me.SeviyeField = value
                    Me.OnPropertyChanged("Seviye")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tarih() As Date
            Get
                Return Me.TarihField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind. A Local and a Utc value with
                ' identical ticks count as equal, so switching between them neither updates the
                ' field nor fires the event.
                If (Me.TarihField.Equals(value) <> true) Then
                    Me.TarihField = value
                    Me.OnPropertyChanged("Tarih")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Follows the same contract and notification pattern as Imalat under the contract name
    ''' ImalatFoto. Its fields are independent of Imalat's, and nothing in this class checks
    ''' ImalatId against any Imalat instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ImalatFoto", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute()>  _
    Public Class ImalatFoto
        Inherits BaseSecurityEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EslemeDurumuField As Integer
        
        ''' <summary>
        ''' Holds raw bytes. The getter returns the stored array and the setter keeps the caller's
        ''' array, so any element changes made by either side through that array alter this object's
        ''' data.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FotoField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImalatIdField As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EslemeDurumu() As Integer
            Get
                Return Me.EslemeDurumuField
            End Get
            Set
                If (Me.EslemeDurumuField.Equals(value) <> true) Then
                    Me.EslemeDurumuField = value
                    Me.OnPropertyChanged("EslemeDurumu")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Foto() As Byte()
            Get
                Return Me.FotoField
            End Get
            Set
                ' Byte arrays are compared by reference. Changing elements inside the current
                ' array and assigning it back raises no event, while assigning a new array with
                ' identical bytes does.
                If (Object.ReferenceEquals(Me.FotoField, value) <> true) Then
                    Me.FotoField = value
                    Me.OnPropertyChanged("Foto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImalatId() As Long
            Get
                Return Me.ImalatIdField
            End Get
            Set
                ' A plain Long, so an unset value reads as 0, and assigning 0 to a fresh instance
                ' raises no notification.
                If (Me.ImalatIdField.Equals(value) <> true) Then
                    Me.ImalatIdField = value
                    Me.OnPropertyChanged("ImalatId")
                End If
            End Set
        End Property
    End Class
    
End Namespace
