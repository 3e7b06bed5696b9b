' Holds one record of eleven optional values for DataContract serialization. Each value sits in a
' private backing field and is exposed through a property marked as a data member. Every setter
' first compares the incoming value with the stored one. Only when they differ does it store the
' value and call the inherited OnPropertyChanged with the property's name, so assigning an
' unchanged value raises nothing. Nullable numeric properties compare by value, while the three
' string properties compare by reference.
Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
     
''' <summary>
''' Only members marked DataMember are written by DataContractSerializer. KnownType lets a
''' YapDenRaporBetonNumune instance be read back where a BetonNumune is declared.
''' DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="BetonNumune"),
 System.SerializableAttribute,
 System.Runtime.Serialization.KnownTypeAttribute(GetType(YapDenRaporBetonNumune)),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
 System.Diagnostics.DebuggerStepThroughAttribute()>
Public Class BetonNumune
    Inherits Servis_brirador.BaseEntity
    
    '''<summary>
    '''Yapılacak testler için verilen açıklama numarasıdır. Entity Framwork kısmında Aciklama alanına ulaşılan nesne eşleştirilmesi oluşturulmuştur.
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AciklamaIdField As System.Nullable(Of Integer)
    
    '''<summary>
    '''Numune Ağırlık
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AgirlikField As System.Nullable(Of Decimal)
    
    '''<summary>
    '''Hangi numuneden alındığının numarasıdır.
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AnaNumuneNoField As String
    
    '''<summary>
    '''Beton Sıcaklığı
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BetonSicaklikField As System.Nullable(Of Decimal)
    
    '''<summary>
    '''Gün
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private GunField As System.Nullable(Of Decimal)
    
    '''<summary>
    '''İrsaliye No
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IrsaliyeField As String
    
    '''<summary>
    '''Ort
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OrtField As System.Nullable(Of Decimal)
    
    '''<summary>
    '''Ortam Sıcaklığı
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OrtamSicaklikField As System.Nullable(Of Decimal)
    
    '''<summary>
    '''Numune Alınma Saati
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SaatField As String
    
    '''<summary>
    '''Slump
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SlumpField As System.Nullable(Of Decimal)
    
    '''<summary>
    '''Yük
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private YukField As System.Nullable(Of Decimal)
    
    '''<summary>
    '''Yapılacak testler için verilen açıklama numarasıdır. Entity Framwork kısmında Aciklama alanına ulaşılan nesne eşleştirilmesi oluşturulmuştur.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AciklamaId() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when no value was ever assigned or deserialized, since the field is
            ' optional.
            Return Me.AciklamaIdField
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and compares numbers by value, so
            ' assigning Nothing over Nothing, or 3 over 3, stores nothing and raises no
            ' notification.
            If (Me.AciklamaIdField.Equals(value) <> true) Then
                Me.AciklamaIdField = value
                ' The notification follows the store, so a listener that reads AciklamaId in
                ' response already sees the new value.
                Me.OnPropertyChanged("AciklamaId")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Numune Ağırlık
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Agirlik() As System.Nullable(Of Decimal)
        Get
            Return Me.AgirlikField
        End Get
        Set
            ' Decimal equality ignores trailing zeros. With 5.0 stored, assigning 5.00 tests
            ' equal, so the field keeps 5.0 and no notification fires even though the scale
            ' differs.
            If (Me.AgirlikField.Equals(value) <> true) Then
                Me.AgirlikField = value
                Me.OnPropertyChanged("Agirlik")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Hangi numuneden alındığının numarasıdır.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AnaNumuneNo() As String
        Get
            Return Me.AnaNumuneNoField
        End Get
        Set
            ' ReferenceEquals compares instances, not text. Assigning a different String object
            ' with the same characters counts as a change and notifies, while assigning Nothing
            ' over Nothing does not.
            If (Object.ReferenceEquals(Me.AnaNumuneNoField, value) <> true) Then
                Me.AnaNumuneNoField = value
                Me.OnPropertyChanged("AnaNumuneNo")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Beton Sıcaklığı
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BetonSicaklik() As System.Nullable(Of Decimal)
        Get
            Return Me.BetonSicaklikField
        End Get
        Set
            ' Going from a value to Nothing, or from Nothing to a value, tests unequal and
            ' notifies.
            If (Me.BetonSicaklikField.Equals(value) <> true) Then
                Me.BetonSicaklikField = value
                Me.OnPropertyChanged("BetonSicaklik")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Gün
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Gun() As System.Nullable(Of Decimal)
        Get
            Return Me.GunField
        End Get
        Set
            ' A fractional day such as 7.5 is accepted as is; no range or sign check is made
            ' before storing.
            If (Me.GunField.Equals(value) <> true) Then
                Me.GunField = value
                Me.OnPropertyChanged("Gun")
            End If
        End Set
    End Property
    
    '''<summary>
    '''İrsaliye No
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Irsaliye() As String
        Get
            Return Me.IrsaliyeField
        End Get
        Set
            ' Uses the same reference test as AnaNumuneNo, so equal text held in a new string
            ' instance still raises a notification.
            If (Object.ReferenceEquals(Me.IrsaliyeField, value) <> true) Then
                Me.IrsaliyeField = value
                Me.OnPropertyChanged("Irsaliye")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Ort
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ort() As System.Nullable(Of Decimal)
        Get
            Return Me.OrtField
        End Get
        Set
            ' Ort is stored as given; nothing here derives it from the other values.
            If (Me.OrtField.Equals(value) <> true) Then
                Me.OrtField = value
                Me.OnPropertyChanged("Ort")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Ortam Sıcaklığı
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrtamSicaklik() As System.Nullable(Of Decimal)
        Get
            Return Me.OrtamSicaklikField
        End Get
        Set
            ' Uses the same value comparison as BetonSicaklik, so the two temperatures notify
            ' independently of each other.
            If (Me.OrtamSicaklikField.Equals(value) <> true) Then
                Me.OrtamSicaklikField = value
                Me.OnPropertyChanged("OrtamSicaklik")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Numune Alınma Saati
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Saat() As String
        Get
            Return Me.SaatField
        End Get
        Set
            ' Saat is kept as free text; no time format is parsed or checked before it is stored.
            If (Object.ReferenceEquals(Me.SaatField, value) <> true) Then
                Me.SaatField = value
                Me.OnPropertyChanged("Saat")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Slump
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Slump() As System.Nullable(Of Decimal)
        Get
            Return Me.SlumpField
        End Get
        Set
            ' Negative or zero decimals are stored like any other value.
            If (Me.SlumpField.Equals(value) <> true) Then
                Me.SlumpField = value
                Me.OnPropertyChanged("Slump")
            End If
        End Set
    End Property
    
    '''<summary>
    '''Yük
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Yuk() As System.Nullable(Of Decimal)
        Get
            Return Me.YukField
        End Get
        Set
            ' As with the other nullable properties, clearing an already empty Yuk is a no-op.
            If (Me.YukField.Equals(value) <> true) Then
                Me.YukField = value
                Me.OnPropertyChanged("Yuk")
            End If
        End Set
    End Property
End Class

End Namespace
