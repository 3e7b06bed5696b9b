' Declares two data contract classes for DataContractSerializer: YapDenRaporBeton extends Beton
' with a Lab number and its own YapDenRaporBetonNumune array, and Celik extends BaseEntity with
' text, number and CelikNumune array members. Each public property reads and writes a private
' field marked OptionalField, so a payload missing that member still deserializes and leaves the
' field at its default. Setters store a new value and pass the property name to the inherited
' OnPropertyChanged only when the value differs. Value types are compared with Equals, while
' strings and arrays are compared by reference.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="YapDenRaporBeton", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor"),  _
     System.SerializableAttribute()>  _
    Partial Public Class YapDenRaporBeton
        Inherits SelroTor.Servis_brirador.Beton
        
        ''' <summary>
        ''' If incoming data has no Lab member, this field stays at 0 after deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LabField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumunelerYapDenRaporField() As SelroTor.Servis_brirador.YapDenRaporBetonNumune
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set
                ' Equals on Integer makes a repeated assignment, such as 5 over an existing 5, a
                ' no-op, so no change notification is raised.
                If (Me.LabField.Equals(value) <> true) Then
                    Me.LabField = value
                    Me.OnPropertyChanged("Lab")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumunelerYapDenRapor() As SelroTor.Servis_brirador.YapDenRaporBetonNumune()
            Get
                Return Me.NumunelerYapDenRaporField
            End Get
            Set
                ' Only the array reference is compared, so a new array with identical elements
                ' still raises the notification. Changing elements inside the current array raises
                ' nothing.
                If (Object.ReferenceEquals(Me.NumunelerYapDenRaporField, value) <> true) Then
                    Me.NumunelerYapDenRaporField = value
                    Me.OnPropertyChanged("NumunelerYapDenRapor")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Celik", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporCelik))>  _
    Partial Public Class Celik
        Inherits SelroTor.Servis_brirador.BaseEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnaNumuneNoField As String
        
        ''' <summary>
        ''' A Nullable(Of Decimal) lets the member be absent rather than forced to 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IhzaratField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IrsaliyeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumunelerField() As SelroTor.Servis_brirador.CelikNumune
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Sayi_sField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UreticiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YerKullanimField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnaNumuneNo() As String
            Get
                Return Me.AnaNumuneNoField
            End Get
            Set
                ' A reference comparison treats two separate String instances with the same text
                ' as different, so such an assignment still notifies. Assigning Nothing over
                ' Nothing does not.
                If (Object.ReferenceEquals(Me.AnaNumuneNoField, value) <> true) Then
                    Me.AnaNumuneNoField = value
                    Me.OnPropertyChanged("AnaNumuneNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ihzarat() As System.Nullable(Of Decimal)
            Get
                Return Me.IhzaratField
            End Get
            Set
                ' Nullable Equals counts Nothing over Nothing as unchanged, but Nothing to 0 as a
                ' change, because HasValue differs even though 0 is the default Decimal.
                If (Me.IhzaratField.Equals(value) <> true) Then
                    Me.IhzaratField = value
                    Me.OnPropertyChanged("Ihzarat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Irsaliye() As String
            Get
                Return Me.IrsaliyeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IrsaliyeField, value) <> true) Then
                    Me.IrsaliyeField = value
                    Me.OnPropertyChanged("Irsaliye")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Numuneler() As SelroTor.Servis_brirador.CelikNumune()
            Get
                Return Me.NumunelerField
            End Get
            Set
                ' As with NumunelerYapDenRapor, only replacing the whole CelikNumune array
                ' reference triggers a notification. Edits to individual samples stay silent here.
                If (Object.ReferenceEquals(Me.NumunelerField, value) <> true) Then
                    Me.NumunelerField = value
                    Me.OnPropertyChanged("Numuneler")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sayi_s() As System.Nullable(Of Integer)
            Get
                Return Me.Sayi_sField
            End Get
            Set
                ' Same rule as Ihzarat: Nothing and 0 are distinct values, so switching between
                ' them raises the Sayi_s notification.
                If (Me.Sayi_sField.Equals(value) <> true) Then
                    Me.Sayi_sField = value
                    Me.OnPropertyChanged("Sayi_s")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Uretici() As String
            Get
                Return Me.UreticiField
            End Get
            Set
                ' Uretici follows the reference-comparison rule of the other string members, so
                ' text equality alone does not suppress the notification.
                If (Object.ReferenceEquals(Me.UreticiField, value) <> true) Then
                    Me.UreticiField = value
                    Me.OnPropertyChanged("Uretici")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YerKullanim() As String
            Get
                Return Me.YerKullanimField
            End Get
            Set
                ' Last member of Celik. As with the other strings, setting the same instance again
                ' is skipped, while a different instance with equal text notifies.
                If (Object.ReferenceEquals(Me.YerKullanimField, value) <> true) Then
                    Me.YerKullanimField = value
                    Me.OnPropertyChanged("YerKullanim")
                End If
            End Set
        End Property
    End Class
End Namespace
