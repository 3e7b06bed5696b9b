' Extends the base record with a single integer Lab value for the report contract. Lab uses the
' same compare-then-notify setter as the inherited properties.
Imports App.Forms
Imports System.Runtime.Serialization

Namespace Global.SelroTor.Servis_brirador

''' <summary>
''' Both the Lab data member and the inherited data members are serialized.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor", Name:="YapDenRaporBetonNumune"), _
 System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()>
Public Class YapDenRaporBetonNumune
    Inherits Servis_brirador.BetonNumune

    '''<summary>
    '''LAB. NO
    '''</summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()> _
    Private LabField As Integer
    '''<summary>
    '''LAB. NO
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Lab() As Integer
        Get
            Return Me.LabField
        End Get
        Set(ByVal value As Integer)
            ' Lab is a plain Integer, not nullable, so it starts at 0. Assigning 0 to a fresh
            ' instance therefore stores nothing and raises no notification.
            If (Me.LabField.Equals(value) <> True) Then
                Me.LabField = value
                Me.OnPropertyChanged("Lab")
            End If
        End Set
    End Property


End Class
End Namespace
