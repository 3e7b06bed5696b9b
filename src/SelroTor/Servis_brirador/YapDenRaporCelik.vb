' Defines serializable data contracts for steel samples and for a report that carries them, so the
' objects can travel between a service and this client with change notification. CelikNumune holds
' a sample's optional measurements and text labels. YapDenRaporCelikNumune extends it with a Lab
' number, and YapDenRaporCelik extends Celik with its own Lab and an array of those samples. Every
' setter compares the incoming value with the stored one, and only when they differ does it write
' the field and call the inherited OnPropertyChanged, so bound views hear only about real changes.
Option Strict On
Option Explicit On

Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
    
    ''' <summary>
    ''' The contract namespace here differs from the one used by the base CelikNumune, so the
    ''' serializer tells this subtype apart by its own name and namespace pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor", Name:="YapDenRaporCelikNumune"),  _
     System.SerializableAttribute()>  _
    Public Class YapDenRaporCelikNumune
        Inherits SelroTor.Servis_brirador.CelikNumune
        
        ''' <summary>
        ''' OptionalField lets serialized streams that lack this field still deserialize, and Lab
        ''' then stays at the Integer default of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LabField As Integer
        
        ''' <summary>
        ''' DataMember sits on the property, so the contract member takes the property name Lab
        ''' rather than the backing field's name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set
                ' Integer Equals compares by value, so assigning 5 over a stored 5 skips both the
                ' write and the notification.
                If (Me.LabField.Equals(value) <> true) Then
                    Me.LabField = value
                    ' Raised only after the field is updated, so a handler that reads Lab sees the
                    ' new value.
                    Me.OnPropertyChanged("Lab")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor", Name:="YapDenRaporCelik"),  _
     System.SerializableAttribute()>  _
    Public Class YapDenRaporCelik
        Inherits SelroTor.Servis_brirador.Celik
        
        ''' <summary>
        ''' Separate from the Lab on each sample object; the report and every one of its samples
        ''' carry their own value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LabField As Integer
        
        ''' <summary>
        ''' Holds Nothing until something assigns it, since there is no empty-array default, so
        ''' readers of NumunelerYapDenRapor must handle Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumunelerYapDenRaporField() As SelroTor.Servis_brirador.YapDenRaporCelikNumune
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set
                If (Me.LabField.Equals(value) <> true) Then
                    Me.LabField = value
                    Me.OnPropertyChanged("Lab")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumunelerYapDenRapor() As SelroTor.Servis_brirador.YapDenRaporCelikNumune()
            Get
                Return Me.NumunelerYapDenRaporField
            End Get
            Set
                ' Compares array references, not contents. Replacing an element inside the current
                ' array raises no notification, while assigning a new array with identical
                ' elements does raise one.
                If (Object.ReferenceEquals(Me.NumunelerYapDenRaporField, value) <> true) Then
                    Me.NumunelerYapDenRaporField = value
                    Me.OnPropertyChanged("NumunelerYapDenRapor")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' KnownType registers YapDenRaporCelikNumune so the serializer accepts that subtype wherever a
    ''' CelikNumune is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="CelikNumune"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporCelikNumune))>  _
    Public Class CelikNumune
        Inherits SelroTor.Servis_brirador.BaseEntity
        
        ''' <summary>
        ''' Measurements are Nullable(Of Decimal), so an unset reading stays Nothing, which is
        ''' distinct from a measured 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AkmaField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnaNumuneNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CapField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CekmeField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KopuzField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KutleField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SinifField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TipField As String
        
        ''' <summary>
        ''' None of these DataMembers sets IsRequired, so an incoming message that lacks a member
        ''' leaves its backing field at Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Akma() As System.Nullable(Of Decimal)
            Get
                Return Me.AkmaField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and Nothing against a number
                ' as different. Numbers compare by decimal value, so storing 2.50 over 2.5 is
                ' skipped and the stored value keeps the scale of 2.5.
                If (Me.AkmaField.Equals(value) <> true) Then
                    Me.AkmaField = value
                    Me.OnPropertyChanged("Akma")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnaNumuneNo() As String
            Get
                Return Me.AnaNumuneNoField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. A different String instance
                ' holding the same characters is still stored and raises a notification, while
                ' re-assigning the same instance, or Nothing over Nothing, does not.
                If (Object.ReferenceEquals(Me.AnaNumuneNoField, value) <> true) Then
                    Me.AnaNumuneNoField = value
                    Me.OnPropertyChanged("AnaNumuneNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Cap() As System.Nullable(Of Decimal)
            Get
                Return Me.CapField
            End Get
            Set
                If (Me.CapField.Equals(value) <> true) Then
                    Me.CapField = value
                    Me.OnPropertyChanged("Cap")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Cekme() As System.Nullable(Of Decimal)
            Get
                Return Me.CekmeField
            End Get
            Set
                If (Me.CekmeField.Equals(value) <> true) Then
                    Me.CekmeField = value
                    Me.OnPropertyChanged("Cekme")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kopuz() As System.Nullable(Of Decimal)
            Get
                Return Me.KopuzField
            End Get
            Set
                If (Me.KopuzField.Equals(value) <> true) Then
                    Me.KopuzField = value
                    Me.OnPropertyChanged("Kopuz")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Kutle() As System.Nullable(Of Decimal)
            Get
                Return Me.KutleField
            End Get
            Set
                If (Me.KutleField.Equals(value) <> true) Then
                    Me.KutleField = value
                    Me.OnPropertyChanged("Kutle")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Sinif and Tip are free text; nothing here checks them against a set of allowed values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sinif() As String
            Get
                Return Me.SinifField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SinifField, value) <> true) Then
                    Me.SinifField = value
                    Me.OnPropertyChanged("Sinif")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tip() As String
            Get
                Return Me.TipField
            End Get
            Set
                ' Uses the same reference comparison as AnaNumuneNo, so an equal but separately
                ' built string still counts as a change.
                If (Object.ReferenceEquals(Me.TipField, value) <> true) Then
                    Me.TipField = value
                    Me.OnPropertyChanged("Tip")
                End If
            End Set
        End Property
    End Class
End Namespace
