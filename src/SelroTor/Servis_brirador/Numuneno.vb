' Numuneno is a serializable data-contract entity that carries a set of optional strings, nullable
' dates, a nullable integer and references to Beton, Celik and Karot objects. Each public property
' reads and writes one private backing field. A setter stores a new value and then calls the
' inherited OnPropertyChanged with the property's name, but only when the value actually differs.
' Nothing is checked or validated, so every member may stay Nothing.
Imports App.Forms
Imports System.Runtime.Serialization

Namespace Global.SelroTor.Servis_brirador
''' <summary>
''' The contract name and namespace are what the wire format matches, not the CLR names. KnownType
''' lets a data-contract serializer accept a YapDenRaporNumuneno wherever a Numuneno is declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.SerializableAttribute(),
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="Numuneno"),
 System.Runtime.Serialization.KnownTypeAttribute(GetType(YapDenRaporNumuneno))>
Public Class Numuneno
    Inherits Servis_brirador.BaseEntity

    ''' <summary>
    ''' When formatter-based serialization runs through SerializableAttribute, this marks a field
    ''' that an incoming stream may lack; the field is then left at its default, Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AciklamaField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AdaField As String

    ''' <summary>
    ''' A nullable date lets "no date" be stored as Nothing instead of a sentinel DateTime value.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AlimTarihiField As Date?

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private AnaNumuneNoField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private BetonField As SelroTor.Servis_brirador.Beton

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private CelikField As SelroTor.Servis_brirador.Celik

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private CesitField As Integer?

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private KarotField As SelroTor.Servis_brirador.Karot

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private MusteriNoField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private PersonelField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private TarihAlimField As Date?

    <System.Runtime.Serialization.OptionalFieldAttribute()>
    Private YerField As String

    ''' <summary>
    ''' DataMember sits on the property and not on the field, so the data-contract serializer goes
    ''' through this getter and setter. Deserializing a non-default value therefore also raises the
    ''' change notification.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Aciklama() As String
        Get
            Return Me.AciklamaField
        End Get
        Set(value As String)
            ' The check compares references, not text. Setting "A" over a different string
            ' instance that also holds "A" still stores it and raises the notification. Setting
            ' the very same instance again does neither.
            If (Object.ReferenceEquals(Me.AciklamaField, value) <> True) Then
                Me.AciklamaField = value
                Me.OnPropertyChanged("Aciklama")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Ada() As String
        Get
            Return Me.AdaField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.AdaField, value) <> True) Then
                Me.AdaField = value
                Me.OnPropertyChanged("Ada")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AlimTarihi() As Date?
        Get
            Return Me.AlimTarihiField
        End Get
        Set(value As Date?)
            ' Nullable Equals compares values. Nothing over Nothing, or the same date twice, is
            ' skipped, while a date over Nothing, or Nothing over a date, raises "AlimTarihi".
            If (Me.AlimTarihiField.Equals(value) <> True) Then
                Me.AlimTarihiField = value
                Me.OnPropertyChanged("AlimTarihi")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AnaNumuneNo() As String
        Get
            Return Me.AnaNumuneNoField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.AnaNumuneNoField, value) <> True) Then
                Me.AnaNumuneNoField = value
                Me.OnPropertyChanged("AnaNumuneNo")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Beton() As SelroTor.Servis_brirador.Beton
        Get
            Return Me.BetonField
        End Get
        Set(value As SelroTor.Servis_brirador.Beton)
            ' Assigning a different Beton object raises the notification even if its contents
            ' match. Changing members inside the object already held never reaches this setter and
            ' raises nothing here.
            If (Object.ReferenceEquals(Me.BetonField, value) <> True) Then
                Me.BetonField = value
                Me.OnPropertyChanged("Beton")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Celik() As SelroTor.Servis_brirador.Celik
        Get
            Return Me.CelikField
        End Get
        Set(value As SelroTor.Servis_brirador.Celik)
            ' This uses the same reference rule as Beton. Clearing the property to Nothing raises
            ' a notification only if a Celik object was held before.
            If (Object.ReferenceEquals(Me.CelikField, value) <> True) Then
                Me.CelikField = value
                Me.OnPropertyChanged("Celik")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Cesit() As Integer?
        Get
            Return Me.CesitField
        End Get
        Set(value As Integer?)
            ' Cesit keeps a null state separate from 0. For example, moving from Nothing to 0
            ' raises "Cesit", but setting 0 again does not.
            If (Me.CesitField.Equals(value) <> True) Then
                Me.CesitField = value
                Me.OnPropertyChanged("Cesit")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Karot() As SelroTor.Servis_brirador.Karot
        Get
            Return Me.KarotField
        End Get
        Set(value As SelroTor.Servis_brirador.Karot)
            ' Karot follows the same reference comparison as Beton and Celik.
            If (Object.ReferenceEquals(Me.KarotField, value) <> True) Then
                Me.KarotField = value
                Me.OnPropertyChanged("Karot")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property MusteriNo() As String
        Get
            Return Me.MusteriNoField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.MusteriNoField, value) <> True) Then
                Me.MusteriNoField = value
                Me.OnPropertyChanged("MusteriNo")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Personel() As String
        Get
            Return Me.PersonelField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.PersonelField, value) <> True) Then
                Me.PersonelField = value
                Me.OnPropertyChanged("Personel")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TarihAlim() As Date?
        Get
            Return Me.TarihAlimField
        End Get
        Set(value As Date?)
            ' TarihAlim is stored and notified on its own, apart from AlimTarihi. Setting one
            ' never changes the other.
            If (Me.TarihAlimField.Equals(value) <> True) Then
                Me.TarihAlimField = value
                Me.OnPropertyChanged("TarihAlim")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Yer() As String
        Get
            Return Me.YerField
        End Get
        Set(value As String)
            ' This is the last member and keeps the same pattern: assign only on a reference
            ' change, then notify with the literal name "Yer", which must match the property name.
            If (Object.ReferenceEquals(Me.YerField, value) <> True) Then
                Me.YerField = value
                Me.OnPropertyChanged("Yer")
            End If
        End Set
    End Property
End Class
End Namespace
