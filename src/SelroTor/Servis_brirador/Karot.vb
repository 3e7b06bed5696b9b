' Defines two serializable data contracts that carry a Karot record and its KarotNumune entries
' between this client and a service. Karot holds the header values and two sample arrays,
' Numuneler of KarotNumune and TNumuneler of Tnumune, so a whole record travels as one object
' graph. Each property setter stores the new value only when it differs from the current one, then
' calls the inherited OnPropertyChanged with the property name. Strings and arrays are compared by
' reference, nullable values by Equals, which decides when a change notice is raised.
Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
''' <summary>
''' The contract name and namespace must match what the service sends, or the serializer will not
''' bind incoming elements to this type; the KnownType entry lets a YapDenRaporKarot arrive where a
''' Karot is declared.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(Name:="Karot", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(YapDenRaporKarot))>  _
Public Class Karot
    Inherits BaseEntity

    ''' <summary>
    ''' OptionalField lets a stream built through the Serializable path lack this field and still
    ''' deserialize, leaving the field Nothing.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AnaNumuneNoField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BetonSinifiField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DokumTarihiField As Global.System.Nullable(Of Date)

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private KarotTarihField As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Both arrays stay Nothing until assigned or deserialized, so callers must check for Nothing
    ''' before looping.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumunelerField() As KarotNumune

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TNumunelerField() As Tnumune

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AnaNumuneNo() As String
        Get
            Return Me.AnaNumuneNoField
        End Get
        Set(value As String)
            ' ReferenceEquals compares instances, not text: setting "C30" built at run time over a
            ' stored "C30" from another instance counts as a change and raises a notice, while
            ' setting Nothing over Nothing does not.
            If (Object.ReferenceEquals(Me.AnaNumuneNoField, value) <> True) Then
                Me.AnaNumuneNoField = value
                Me.OnPropertyChanged("AnaNumuneNo")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BetonSinifi() As String
        Get
            Return Me.BetonSinifiField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.BetonSinifiField, value) <> True) Then
                Me.BetonSinifiField = value
                Me.OnPropertyChanged("BetonSinifi")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DokumTarihi() As Global.System.Nullable(Of Date)
        Get
            Return Me.DokumTarihiField
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' Nullable Equals treats two empty values as equal and compares dates by ticks, so
            ' assigning the same instant with a different Kind raises no notice and keeps the
            ' stored Kind.
            If (Me.DokumTarihiField.Equals(value) <> True) Then
                Me.DokumTarihiField = value
                Me.OnPropertyChanged("DokumTarihi")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property KarotTarih() As Global.System.Nullable(Of Date)
        Get
            Return Me.KarotTarihField
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' Same rule as DokumTarihi: a move from Nothing to a date, or between two dates,
            ' raises "KarotTarih"; Nothing to Nothing stays silent.
            If (Me.KarotTarihField.Equals(value) <> True) Then
                Me.KarotTarihField = value
                Me.OnPropertyChanged("KarotTarih")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Numuneler() As KarotNumune()
        Get
            Return Me.NumunelerField
        End Get
        Set(value() As KarotNumune)
            ' Only replacing the whole array is seen here; changing an element inside the current
            ' array keeps the same reference, so no "Numuneler" notice is raised.
            If (Object.ReferenceEquals(Me.NumunelerField, value) <> True) Then
                Me.NumunelerField = value
                Me.OnPropertyChanged("Numuneler")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TNumuneler() As Tnumune()
        Get
            Return Me.TNumunelerField
        End Get
        Set(value() As Tnumune)
            ' Assigning the same array object back after editing its elements is also skipped, so
            ' listeners must be told by some other route or given a new array.
            If (Object.ReferenceEquals(Me.TNumunelerField, value) <> True) Then
                Me.TNumunelerField = value
                Me.OnPropertyChanged("TNumuneler")
            End If
        End Set
    End Property
End Class

''' <summary>
''' KarotNumune follows the same setter pattern, but four members are serialized under names
''' different from their property names, so the wire name and the notice name differ for those.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(Name:="KarotNumune", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(YapDenRaporKarotNumune))>  _
Public Class KarotNumune
    Inherits BaseEntity

    ''' <summary>
    ''' Holds the value serialized as "Aks" and exposed through the Axis property.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AksField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AnaNumuneNoField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BlokField As String

    ''' <summary>
    ''' Cap, Ort and Yukseklik are nullable decimals, so Nothing means the value was never supplied
    ''' rather than zero.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CapField As Global.System.Nullable(Of Decimal)

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ElemanField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private KarotNoField As Global.System.Nullable(Of Integer)

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private KatField As String

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OrtField As Global.System.Nullable(Of Decimal)

    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private YukseklikField As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' With no Order set, the serializer orders members by data member name, so it places this one
    ''' by "Aks", not "Axis", and renaming either affects the wire form differently.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(Name:="Aks")>  _
    Public Property Axis() As String
        Get
            Return Me.AksField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.AksField, value) <> True) Then
                Me.AksField = value
                ' Listeners receive "Axis" here, the property name, not the data member name "Aks".
                Me.OnPropertyChanged("Axis")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Blok() As String
        Get
            Return Me.BlokField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.BlokField, value) <> True) Then
                Me.BlokField = value
                Me.OnPropertyChanged("Blok")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Cap() As Global.System.Nullable(Of Decimal)
        Get
            Return Me.CapField
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' Decimal Equals ignores scale: changing Cap from 1.0 to 1.00 counts as equal, so the
            ' field keeps 1.0 and no notice is raised.
            If (Me.CapField.Equals(value) <> True) Then
                Me.CapField = value
                Me.OnPropertyChanged("Cap")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Eleman() As String
        Get
            Return Me.ElemanField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.ElemanField, value) <> True) Then
                Me.ElemanField = value
                Me.OnPropertyChanged("Eleman")
            End If
        End Set
    End Property

    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property KarotNo() As Global.System.Nullable(Of Integer)
        Get
            ' KarotNo is a nullable Integer, so Nothing stands for no number, distinct from 0.
            Return Me.KarotNoField
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ' A change from Nothing to 0 differs under Equals and raises "KarotNo", while 0 to 0
            ' does not.
            If (Me.KarotNoField.Equals(value) <> True) Then
                Me.KarotNoField = value
                Me.OnPropertyChanged("KarotNo")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The data member name "Kat" is what the service sees. Listeners are notified with "Layer", not
    ''' "Kat".
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(Name:="Kat")>  _
    Public Property Layer() As String
        Get
            Return Me.KatField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.KatField, value) <> True) Then
                Me.KatField = value
                ' Code that filters change notices by the wire name "Kat" will never match this
                ' setter.
                Me.OnPropertyChanged("Layer")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Serialized as "Ort". The change notice uses "Average", not "Ort".
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(Name:="Ort")>  _
    Public Property Average() As Global.System.Nullable(Of Decimal)
        Get
            Return Me.OrtField
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            If (Me.OrtField.Equals(value) <> True) Then
                ' The stored value is only what the caller or service supplied; nothing here
                ' computes it from the other measurements.
                Me.OrtField = value
                Me.OnPropertyChanged("Average")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Serialized as "Yukseklik". The change notice uses "Height", not "Yukseklik".
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(Name:="Yukseklik")>  _
    Public Property Height() As Global.System.Nullable(Of Decimal)
        Get
            Return Me.YukseklikField
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' Like Cap and Average, 10.0 and 10.00 are equal here, so the first scale assigned is
            ' kept and no "Height" notice follows.
            If (Me.YukseklikField.Equals(value) <> True) Then
                Me.YukseklikField = value
                Me.OnPropertyChanged("Height")
            End If
        End Set
    End Property
End Class
End Namespace
