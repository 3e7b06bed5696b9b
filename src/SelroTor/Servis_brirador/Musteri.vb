' Carries one entity's six optional data members, five strings and a nullable Integer, through the
' data-contract serializer and notifies listeners when any of them changes. Each property pairs a
' private field with a DataMember accessor. The setter writes the field and calls
' BaseEntity.OnPropertyChanged with the property's name, but only when its comparison finds the
' new value different. The KnownType entry lets a YapDenRaporMusteri instance be sent or received
' wherever a Musteri is declared.
Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(Name:="Musteri", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporMusteri))>  _
Partial Public Class Musteri
    Inherits SelroTor.Servis_brirador.BaseEntity
    
    ''' <summary>
    ''' OptionalField lets the field-based formatters read older streams that lack this field,
    ''' leaving it Nothing instead of failing. The same applies to each field below.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AdresField As String
    
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private KullaniciAdiField As String
    
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MusteriNoField As String
    
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private Tel1Field As String
    
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UnvanField As String
    
    ''' <summary>
    ''' Nullable, so an absent value serializes as nil and stays distinct from 0.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private YdkNoField As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' DataMember sits on the property rather than the field, so the serializer reads through the
    ''' getter and writes through this setter during deserialization.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Adres() As String
        Get
            Return Me.AdresField
        End Get
        Set
            ' Reference comparison: assigning a different string instance with the same text still
            ' counts as a change and raises the event. Assigning the same instance, or Nothing
            ' over Nothing, does not.
            If (Object.ReferenceEquals(Me.AdresField, value) <> true) Then
                Me.AdresField = value
                Me.OnPropertyChanged("Adres")
            End If
        End Set
    End Property
    
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property KullaniciAdi() As String
        Get
            Return Me.KullaniciAdiField
        End Get
        Set
            If (Object.ReferenceEquals(Me.KullaniciAdiField, value) <> true) Then
                Me.KullaniciAdiField = value
                Me.OnPropertyChanged("KullaniciAdi")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as a String, so values with leading zeros or non-digit characters pass through
    ''' unchanged.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MusteriNo() As String
        Get
            Return Me.MusteriNoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MusteriNoField, value) <> true) Then
                Me.MusteriNoField = value
                Me.OnPropertyChanged("MusteriNo")
            End If
        End Set
    End Property
    
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Tel1() As String
        Get
            Return Me.Tel1Field
        End Get
        Set
            If (Object.ReferenceEquals(Me.Tel1Field, value) <> true) Then
                Me.Tel1Field = value
                Me.OnPropertyChanged("Tel1")
            End If
        End Set
    End Property
    
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Unvan() As String
        Get
            Return Me.UnvanField
        End Get
        Set
            If (Object.ReferenceEquals(Me.UnvanField, value) <> true) Then
                Me.UnvanField = value
                Me.OnPropertyChanged("Unvan")
            End If
        End Set
    End Property
    
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property YdkNo() As Global.System.Nullable(Of Integer)
        Get
            Return Me.YdkNoField
        End Get
        Set
            ' Nullable Equals compares by value, unlike the reference test the string setters use.
            ' Nothing to Nothing, or 5 to 5, is no change, while Nothing to 5 or 5 to Nothing
            ' raises the event.
            If (Me.YdkNoField.Equals(value) <> true) Then
                Me.YdkNoField = value
                Me.OnPropertyChanged("YdkNo")
            End If
        End Set
    End Property
End Class
End Namespace
