' Extends Musteri under its own contract name and namespace with an Integer Lab and a nullable
' date LisansTarihi. Both use the same change-notifying setters as the base. Because Musteri lists
' this type as known, it can travel where a Musteri is declared and keep these extra members.
Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(Name:="YapDenRaporMusteri", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor"),  _
 Global.System.SerializableAttribute()>  _
Partial Public Class YapDenRaporMusteri
    Inherits SelroTor.Servis_brirador.Musteri
    
    ''' <summary>
    ''' A plain Integer defaults to 0 and always has a value to serialize. Setting 0 on a new
    ''' instance raises no event because Equals sees no change.
    ''' </summary>
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LabField As Integer
    
    <Global.System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private LisansTarihiField As Global.System.Nullable(Of Date)
    
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    ''' <summary>
    ''' Nothing means no date. Equals treats two Nothing values as equal and compares set dates by
    ''' value, so reassigning the same date raises nothing.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LisansTarihi() As Global.System.Nullable(Of Date)
        Get
            Return Me.LisansTarihiField
        End Get
        Set
            If (Me.LisansTarihiField.Equals(value) <> true) Then
                Me.LisansTarihiField = value
                Me.OnPropertyChanged("LisansTarihi")
            End If
        End Set
    End Property
End Class
End Namespace
