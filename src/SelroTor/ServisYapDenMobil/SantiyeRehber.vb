' Data contract SantiyeRehber of the mobile service (wire name Entity/SantiyeRehber), written from its callers.
Option Strict On
Option Explicit On


Namespace Global.SelroTor.ServisYapDenMobil
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SantiyeRehber", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute()>  _
    Public Class SantiyeRehber
        Inherits BaseSecurityEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdiSoyadiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SantiyeIdField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Telefon1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Telefon2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnvanField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AdiSoyadi() As String
            Get
                Return Me.AdiSoyadiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdiSoyadiField, value) <> true) Then
                    Me.AdiSoyadiField = value
                    Me.OnPropertyChanged("AdiSoyadi")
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
        Public Property Telefon1() As String
            Get
                Return Me.Telefon1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Telefon1Field, value) <> true) Then
                    Me.Telefon1Field = value
                    Me.OnPropertyChanged("Telefon1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Telefon2() As String
            Get
                Return Me.Telefon2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Telefon2Field, value) <> true) Then
                    Me.Telefon2Field = value
                    Me.OnPropertyChanged("Telefon2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
    End Class
End Namespace
