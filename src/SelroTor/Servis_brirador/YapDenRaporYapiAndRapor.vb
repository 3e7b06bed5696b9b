' Declares two serializable types whose shape is set by DataContractSerializer attributes:
' YapDenRaporYapi, which adds one integer to Yapi, and Rapor, which adds strings, nullable
' numbers, a nullable date, a Guid and a Numuneno reference to BaseEntity. Each public property
' wraps a private backing field. Each setter stores the value and then calls the inherited
' OnPropertyChanged with the property's name, but only when the new value differs from the stored
' one. The contract Name and Namespace values and the property names together fix the serialized
' element names, so renaming any of them changes what is read and written.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
    
    ''' <summary>
    ''' The contract Namespace here differs from the one Rapor uses, so XML that carries this type
    ''' must use exactly this namespace or the serializer will not match it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="YapDenRaporYapi", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRa"& _ 
        "por"),  _
     System.SerializableAttribute()>  _
    Public Class YapDenRaporYapi
        Inherits Yapi
        
        ''' <summary>
        ''' OptionalField lets the Serializable (field-based) formatters read data that lacks this
        ''' field, leaving it at 0 instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LabField As Integer
        
        ''' <summary>
        ''' DataMember sits on the property, so DataContractSerializer reads and writes through this
        ''' getter and setter under the element name Lab. Because IsRequired is not set, a missing
        ''' element leaves the value at 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set
                ' Integer Equals compares values, so assigning the current value again, for
                ' example 3 when 3 is stored, neither writes nor notifies.
                If (Me.LabField.Equals(value) <> true) Then
                    Me.LabField = value
                    Me.OnPropertyChanged("Lab")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' KnownType lets the serializer accept a YapDenRaporRapor wherever a Rapor is declared.
    ''' Without it, receiving that derived type through a Rapor-typed member fails during
    ''' deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Rapor", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(YapDenRaporRapor)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Public Class Rapor
        Inherits BaseEntity
        
        ''' <summary>
        ''' The backing fields keep these exact names because the Serializable formatters store
        ''' private fields by name. Renaming one drops its value from previously serialized data.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AciklamaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnaNumuneNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnaRaporNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BrNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CinsField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A Guid cannot be Nothing, so when the data omits Idx this field stays Guid.Empty.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdxField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MusteriNoField As String
        
        ''' <summary>
        ''' Unlike the other fields, this one holds a reference to a Numuneno object, so a caller
        ''' can change that object's contents without going through this property's setter or its
        ''' notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumuneNoField As Numuneno
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OnaylayanField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RaporGunField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RaporTarihField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YapanField As String
        
        ''' <summary>
        ''' No Order is given on any DataMember, so DataContractSerializer writes BaseEntity's
        ''' members first and then these in alphabetical order, Aciklama through Yapan.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning an equal string held
                ' in a different instance still stores it and notifies, while Nothing over Nothing
                ' does neither.
                If (Object.ReferenceEquals(Me.AciklamaField, value) <> true) Then
                    Me.AciklamaField = value
                    Me.OnPropertyChanged("Aciklama")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ada() As String
            Get
                Return Me.AdaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdaField, value) <> true) Then
                    Me.AdaField = value
                    Me.OnPropertyChanged("Ada")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnaNumuneNo() As String
            Get
                Return Me.AnaNumuneNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnaNumuneNoField, value) <> true) Then
                    Me.AnaNumuneNoField = value
                    Me.OnPropertyChanged("AnaNumuneNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnaRaporNo() As String
            Get
                Return Me.AnaRaporNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnaRaporNoField, value) <> true) Then
                    Me.AnaRaporNoField = value
                    Me.OnPropertyChanged("AnaRaporNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BrNo() As String
            Get
                Return Me.BrNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BrNoField, value) <> true) Then
                    Me.BrNoField = value
                    Me.OnPropertyChanged("BrNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Cins() As System.Nullable(Of Integer)
            Get
                Return Me.CinsField
            End Get
            Set
                ' Nullable Equals treats two empty values as equal and otherwise compares the
                ' wrapped integers. Nothing to 5 notifies, and 5 to 5 does not.
                If (Me.CinsField.Equals(value) <> true) Then
                    Me.CinsField = value
                    Me.OnPropertyChanged("Cins")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Idx() As System.Guid
            Get
                Return Me.IdxField
            End Get
            Set
                ' Guid Equals compares all sixteen bytes, so only an actually different identifier
                ' triggers the write and notification.
                If (Me.IdxField.Equals(value) <> true) Then
                    Me.IdxField = value
                    Me.OnPropertyChanged("Idx")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumuneNo() As Numuneno
            Get
                Return Me.NumuneNoField
            End Get
            Set
                ' The object reference is compared, not its contents. A new Numuneno with
                ' identical data still counts as a change and notifies.
                If (Object.ReferenceEquals(Me.NumuneNoField, value) <> true) Then
                    Me.NumuneNoField = value
                    Me.OnPropertyChanged("NumuneNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Onaylayan() As String
            Get
                Return Me.OnaylayanField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OnaylayanField, value) <> true) Then
                    Me.OnaylayanField = value
                    Me.OnPropertyChanged("Onaylayan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RaporGun() As System.Nullable(Of Integer)
            Get
                Return Me.RaporGunField
            End Get
            Set
                ' RaporGun follows the same nullable rule as Cins. Clearing it from 7 to Nothing
                ' counts as a change.
                If (Me.RaporGunField.Equals(value) <> true) Then
                    Me.RaporGunField = value
                    Me.OnPropertyChanged("RaporGun")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RaporTarih() As System.Nullable(Of Date)
            Get
                Return Me.RaporTarihField
            End Get
            Set
                ' Nullable(Of Date) Equals compares the dates' tick counts, so values differing
                ' only by a fraction of a second still count as different.
                If (Me.RaporTarihField.Equals(value) <> true) Then
                    Me.RaporTarihField = value
                    Me.OnPropertyChanged("RaporTarih")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Yapan() As String
            Get
                Return Me.YapanField
            End Get
            Set
                ' Yapan uses the same reference comparison as the other string properties, so it
                ' notifies whenever a different string instance is assigned.
                If (Object.ReferenceEquals(Me.YapanField, value) <> true) Then
                    Me.YapanField = value
                    Me.OnPropertyChanged("Yapan")
                End If
            End Set
        End Property
    End Class
    
End Namespace
