' Holds a serializable data-contract record of seven members: five strings, a nullable decimal and
' an array of BetonNumune. Each member is stored in a private field and exposed through a property
' whose setter calls OnPropertyChanged, inherited from BaseEntity, only when it sees a different
' value. The DataContract name and namespace set how instances are named when serialized, and the
' KnownType entry lets YapDenRaporBeton instances be accepted where a Beton is declared.
Option Strict On
Option Explicit On

Imports App.Forms
Namespace Global.SelroTor.Servis_brirador

<System.Serializable(),
 System.Runtime.Serialization.KnownType(GetType(YapDenRaporBeton)),
 System.Runtime.Serialization.DataContract(Namespace:="http://schemas.datacontract.org/2004/07/Entity", Name:="Beton"),
 System.Diagnostics.DebuggerStepThrough(),
 System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
Public Class Beton

    Inherits BaseEntity

    ''' <summary>
    ''' OptionalField lets data that lacks this field still deserialize, leaving it Nothing; every
    ''' field below is marked the same way.
    ''' </summary>
    <System.Runtime.Serialization.OptionalField()>
    Private AnaNumuneNoField As String

    <System.Runtime.Serialization.OptionalField()>
    Private BetonFirmaField As String

    <System.Runtime.Serialization.OptionalField()>
    Private BetonSinifiField As String

    <System.Runtime.Serialization.OptionalField()>
    Private KatkiField As String

    <System.Runtime.Serialization.OptionalField()>
    Private MiktarField As Nullable(Of Decimal)

    <System.Runtime.Serialization.OptionalField()>
    Private NumunelerField() As BetonNumune

    <System.Runtime.Serialization.OptionalField()>
    Private TipField As String

    <System.Runtime.Serialization.DataMember()>
    Public Property AnaNumuneNo() As String
        Get
            Return Me.AnaNumuneNoField
        End Get
        Set

            ' Compares by reference, not by string content, so assigning an equal string held in a
            ' different instance still raises the notification, while assigning the same instance,
            ' or Nothing over Nothing, does not.
            If (Object.ReferenceEquals(Me.AnaNumuneNoField, value) <> True) Then
                Me.AnaNumuneNoField = value
                Me.OnPropertyChanged("AnaNumuneNo")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMember()>
    Public Property BetonFirma() As String
        Get
            Return Me.BetonFirmaField
        End Get
        Set

            If (Object.ReferenceEquals(Me.BetonFirmaField, value) <> True) Then
                Me.BetonFirmaField = value
                Me.OnPropertyChanged("BetonFirma")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMember()>
    Public Property BetonSinifi() As String
        Get
            Return Me.BetonSinifiField
        End Get
        Set

            If (Object.ReferenceEquals(Me.BetonSinifiField, value) <> True) Then
                Me.BetonSinifiField = value
                Me.OnPropertyChanged("BetonSinifi")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMember()>
    Public Property Katki() As String
        Get
            Return Me.KatkiField
        End Get
        Set

            If (Object.ReferenceEquals(Me.KatkiField, value) <> True) Then
                Me.KatkiField = value
                Me.OnPropertyChanged("Katki")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMember()>
    Public Property Miktar() As Nullable(Of Decimal)
        Get
            Return Me.MiktarField
        End Get
        Set

            ' Nullable Equals compares values, so setting 5 over 5 raises nothing and Nothing over
            ' Nothing counts as equal, but Nothing over 5 raises Miktar.
            If (Me.MiktarField.Equals(value) <> True) Then
                Me.MiktarField = value
                Me.OnPropertyChanged("Miktar")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMember()>
    Public Property Numuneler() As BetonNumune()
        Get
            Return Me.NumunelerField
        End Get
        Set

            ' Only replacing the whole array notifies; changing elements inside the current array
            ' raises nothing.
            If (Object.ReferenceEquals(Me.NumunelerField, value) <> True) Then
                Me.NumunelerField = value
                Me.OnPropertyChanged("Numuneler")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMember()>
    Public Property Tip() As String
        Get
            Return Me.TipField
        End Get
        Set

            ' Follows the same reference rule as the other string setters.
            If (Object.ReferenceEquals(Me.TipField, value) <> True) Then
                Me.TipField = value
                Me.OnPropertyChanged("Tip")
            End If
        End Set
    End Property
End Class

End Namespace
