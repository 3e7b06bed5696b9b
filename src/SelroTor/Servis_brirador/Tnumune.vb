' Defines serializable data contracts for sample records that a service exchanges with the client.
' Tnumune carries the shared sample fields on top of BaseEntity, and two report-specific
' subclasses each add an integer Lab value. Every property setter stores its value and calls
' OnPropertyChanged with the matching YapdenDataMembers entry, but only when the new value differs
' from the stored one. This means repeated assignments of the same value produce no notifications.
Imports App.Forms
Imports System.Runtime.Serialization

Namespace Global.SelroTor.Servis_brirador

    ''' <summary>
    ''' Report-specific contract over KarotNumune whose only addition is Lab. Its contract name and
    ''' namespace must match what the service emits, or DataContractSerializer will not map the
    ''' payload onto this type.
    ''' </summary>
    <Serializable()>
    <CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
    <DebuggerStepThrough()>
    <DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor", Name:="YapDenRaporKarotNumune")>
    Public Class YapDenRaporKarotNumune
        Inherits KarotNumune

        ''' <summary>
        ''' OptionalField lets payloads that lack this field still deserialize under the
        ''' Serializable path, leaving Lab at 0.
        ''' </summary>
        <OptionalField()>
        Private LabField As Integer

        <DataMember()> _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set(value As Integer)
                ' Integer equality means a fresh instance, whose Lab is 0, raises nothing when set
                ' to 0, and raises once when set to 5.
                If (Me.LabField.Equals(value) = False) Then
                    Me.LabField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Lab)
                End If
            End Set
        End Property
    End Class

    ''' <summary>
    ''' KnownType lets a payload typed as Tnumune carry a YapDenRaporTnumune instance. Without it,
    ''' DataContractSerializer rejects the derived contract. The base contract sits in a different
    ''' namespace from its derived types, so both names must stay in step with the service.
    ''' </summary>
    <Serializable()>
    <DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="Tnumune")>
    <KnownType(GetType(YapDenRaporTnumune))>
    <CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
    <DebuggerStepThrough()>
    Public Class Tnumune
        Inherits BaseEntity

        ''' <summary>
        ''' Each backing field is OptionalField so older payloads missing any of these members still
        ''' deserialize, with strings left Nothing and nullables left without a value.
        ''' </summary>
        <OptionalField()>
        Private AciField As String

        <OptionalField()>
        Private AnaNumuneNoField As String

        <OptionalField()>
        Private BlokField As String

        <OptionalField()>
        Private DeneyNoField As Nullable(Of Short)

        <OptionalField()>
        Private ElemanField As String

        <OptionalField()>
        Private KatField As String

        ''' <summary>
        ''' R, Wmin and Wort are nullable decimals, so "not given" stays distinct from zero
        ''' throughout the contract.
        ''' </summary>
        <OptionalField()>
        Private RField As Nullable(Of Decimal)

        <OptionalField()>
        Private WminField As Nullable(Of Decimal)

        <OptionalField()>
        Private WortField As Nullable(Of Decimal)

        <OptionalField()>
        Private YasField As Nullable(Of Integer)

        <DataMember()> _
        Public Property Aci() As String
            Get
                Return Me.AciField
            End Get
            Set(value As String)
                ' String setters compare references, not contents. Assigning a different string
                ' instance with the same text, such as one built at runtime, still counts as a
                ' change and raises the notification. Assigning the same instance or Nothing twice
                ' does not.
                If (Object.ReferenceEquals(Me.AciField, value) <> True) Then
                    Me.AciField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Aci)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property AnaNumuneNo() As String
            Get
                Return Me.AnaNumuneNoField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.AnaNumuneNoField, value) <> True) Then
                    Me.AnaNumuneNoField = value
                    Me.OnPropertyChanged(YapdenDataMembers.AnaNumuneNo)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Blok() As String
            Get
                Return Me.BlokField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.BlokField, value) <> True) Then
                    Me.BlokField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Blok)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property DeneyNo() As Nullable(Of Short)
            Get
                Return Me.DeneyNoField
            End Get
            Set(value As Nullable(Of Short))
                ' Nullable Equals treats two empty values as equal, so setting Nothing over
                ' Nothing raises nothing. Going from Nothing to 3, or from 3 to 4, raises one
                ' notification.
                If (Me.DeneyNoField.Equals(value) <> True) Then
                    Me.DeneyNoField = value
                    Me.OnPropertyChanged(YapdenDataMembers.DeneyNo)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Eleman() As String
            Get
                Return Me.ElemanField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.ElemanField, value) <> True) Then
                    Me.ElemanField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Eleman)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Kat() As String
            Get
                Return Me.KatField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.KatField, value) <> True) Then
                    Me.KatField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Kat)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property R() As Nullable(Of Decimal)
            Get
                Return Me.RField
            End Get
            Set(value As Nullable(Of Decimal))
                ' Decimal comparison is by value, so 1.0 and 1.00 count as equal here and do not
                ' raise a notification.
                If (Me.RField.Equals(value) <> True) Then
                    Me.RField = value
                    Me.OnPropertyChanged(YapdenDataMembers.R)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Wmin() As Nullable(Of Decimal)
            Get
                Return Me.WminField
            End Get
            Set(value As Nullable(Of Decimal))
                If (Me.WminField.Equals(value) <> True) Then
                    Me.WminField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Wmin)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Wort() As Nullable(Of Decimal)
            Get
                Return Me.WortField
            End Get
            Set(value As Nullable(Of Decimal))
                If (Me.WortField.Equals(value) <> True) Then
                    Me.WortField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Wort)
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Yas() As Nullable(Of Integer)
            Get
                Return Me.YasField
            End Get
            Set(value As Nullable(Of Integer))
                If (Me.YasField.Equals(value) <> True) Then
                    Me.YasField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Yas)
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Derived Tnumune contract for the report namespace, adding Lab. Tnumune's KnownType entry is
    ''' what lets it arrive where Tnumune is declared.
    ''' </summary>
    <Serializable()>
    <DebuggerStepThrough()>
    <DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor", Name:="YapDenRaporTnumune")>
    <CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")>
    Public Class YapDenRaporTnumune
        Inherits Tnumune

        <OptionalField()>
        Private LabField As Integer

        <DataMember()> _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set(value As Integer)
                ' Same change check as the other Lab property: only a differing integer updates
                ' the field and notifies.
                If (Me.LabField.Equals(value) = False) Then
                    Me.LabField = value
                    Me.OnPropertyChanged(YapdenDataMembers.Lab)
                End If
            End Set
        End Property
    End Class

End Namespace
