' Data contract Laboratuvar of the mobile service (wire name Entity/Laboratuvar), written from its callers.
Option Strict On
Option Explicit On


Namespace Global.SelroTor.ServisYapDenMobil
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Laboratuvar", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute()>  _
    Public Class Laboratuvar
        Inherits BaseSecurityEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IlIdField As Long
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Adi() As String
            Get
                Return Me.AdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdiField, value) <> true) Then
                    Me.AdiField = value
                    Me.OnPropertyChanged("Adi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IlId() As Long
            Get
                Return Me.IlIdField
            End Get
            Set
                If (Me.IlIdField.Equals(value) <> true) Then
                    Me.IlIdField = value
                    Me.OnPropertyChanged("IlId")
                End If
            End Set
        End Property
    End Class
End Namespace
