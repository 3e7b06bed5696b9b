' Defines serializable data-contract entities for labs and for structures (Yapi) with their
' address, owner and status fields. Each public property is a data member backed by a private
' field and raises OnPropertyChanged, inherited from BaseEntity, only when the stored value
' actually changes. KnownType attributes let the data-contract serializer accept the derived
' YapDenRapor types wherever a base Labs or Yapi is declared. YapDenRaporLabs extends Labs with an
' integer Lab and uses a different contract namespace than its base, so both namespaces must match
' what the other side of the contract expects.
Imports App.Forms
Imports System.Runtime.Serialization

Namespace Global.SelroTor.Servis_brirador

    ''' <summary>
    ''' The KnownType attribute is what lets a YapDenRaporLabs instance be serialized or
    ''' deserialized in a slot typed as Labs; without it the serializer rejects the derived type.
    ''' </summary>
    <Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     KnownType(GetType(YapDenRaporLabs)), _
     DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="Labs")> _
    Public Class Labs
        Inherits BaseEntity

        ''' <summary>
        ''' OptionalField lets the binary and SOAP formatters read older streams that lack this
        ''' field, leaving LabName as Nothing instead of failing.
        ''' </summary>
        <OptionalField()> _
        Private LabNameField As String

        <DataMember()> _
        Public Property LabName() As String
            Get
                Return Me.LabNameField
            End Get
            Set(ByVal value As String)
                ' The comparison is by reference, not by content, so assigning a different string
                ' instance with the same text still counts as a change and raises the
                ' notification. Assigning Nothing when the field is already Nothing raises
                ' nothing.
                If (Not (Object.ReferenceEquals(Me.LabNameField, value) = True)) Then
                    Me.LabNameField = value
                    Me.OnPropertyChanged("LabName")
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The data member names come from the property names, while the contract namespace differs
    ''' from the Labs base, so the serialized element for Lab sits under this derived namespace.
    ''' </summary>
    <Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
     DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor", Name:="YapDenRaporLabs"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class YapDenRaporLabs
        Inherits Labs
#Region "Properties"

        <OptionalField()> _
        Private LabField As Integer

        <DataMember()> _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set(ByVal value As Integer)
                ' Integers compare by value, so rewriting the same number is silent. The field
                ' starts at 0, so setting 0 on a new instance raises no notification, while
                ' setting 5 raises "Lab" once and setting 5 again raises nothing.
                If (Me.LabField.Equals(value) <> True) Then
                    Me.LabField = value
                    Me.OnPropertyChanged("Lab")
                End If
            End Set
        End Property

#End Region 'Properties
    End Class

    ''' <summary>
    ''' The KnownType on YapDenRaporYapi plays the same role as on Labs, allowing that derived type
    ''' where a Yapi is declared.
    ''' </summary>
    <Serializable(), _
     KnownType(GetType(YapDenRaporYapi)), _
     System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"), _
     DataContract([Namespace]:="http://schemas.datacontract.org/2004/07/Entity", Name:="Yapi"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class Yapi
        Inherits BaseEntity

        ''' <summary>
        ''' Every backing field here is OptionalField, so a stream missing any of them leaves that
        ''' field at Nothing.
        ''' </summary>
        <OptionalField()> _
        Private AdaField As String

        <OptionalField()> _
        Private AdresField As String

        <OptionalField()> _
        Private BelediyeField As String

        <OptionalField()> _
        Private DurumField As String

        <OptionalField()> _
        Private IdareField As String

        <OptionalField()> _
        Private MalSahibiField As String

        <OptionalField()> _
        Private MusteriNoField As String

        <OptionalField()> _
        Private MuteahhitField As String

        <OptionalField()> _
        Private SehirField As String

        <OptionalField()> _
        Private YibfField As Nullable(Of Integer)

        ''' <summary>
        ''' Because DataMember sits on the property, the data-contract serializer reads and writes
        ''' through the getter and setter. As a result, deserialization runs the setter and its
        ''' change notification for each value that differs from the default.
        ''' </summary>
        <DataMember()> _
        Public Property Ada() As String
            Get
                Return Me.AdaField
            End Get
            Set(ByVal value As String)
                ' All string setters in this class follow this pattern: a reference check, then
                ' the field assignment, then a notification that carries the property's own name.
                If (Object.ReferenceEquals(Me.AdaField, value) <> True) Then
                    Me.AdaField = value
                    Me.OnPropertyChanged("Ada")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Adres() As String
            Get
                Return Me.AdresField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.AdresField, value) <> True) Then
                    Me.AdresField = value
                    Me.OnPropertyChanged("Adres")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Belediye() As String
            Get
                Return Me.BelediyeField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.BelediyeField, value) <> True) Then
                    Me.BelediyeField = value
                    Me.OnPropertyChanged("Belediye")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Durum() As String
            Get
                Return Me.DurumField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.DurumField, value) <> True) Then
                    Me.DurumField = value
                    Me.OnPropertyChanged("Durum")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Idare() As String
            Get
                Return Me.IdareField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.IdareField, value) <> True) Then
                    Me.IdareField = value
                    Me.OnPropertyChanged("Idare")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property MalSahibi() As String
            Get
                Return Me.MalSahibiField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.MalSahibiField, value) <> True) Then
                    Me.MalSahibiField = value
                    Me.OnPropertyChanged("MalSahibi")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property MusteriNo() As String
            Get
                Return Me.MusteriNoField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.MusteriNoField, value) <> True) Then
                    Me.MusteriNoField = value
                    Me.OnPropertyChanged("MusteriNo")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Muteahhit() As String
            Get
                Return Me.MuteahhitField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.MuteahhitField, value) <> True) Then
                    Me.MuteahhitField = value
                    Me.OnPropertyChanged("Muteahhit")
                End If
            End Set
        End Property

        <DataMember()> _
        Public Property Sehir() As String
            Get
                Return Me.SehirField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.SehirField, value) <> True) Then
                    Me.SehirField = value
                    Me.OnPropertyChanged("Sehir")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Yibf is nullable, so Nothing means no value was given, and it stays distinct from 0.
        ''' </summary>
        <DataMember()> _
        Public Property Yibf() As Nullable(Of Integer)
            Get
                Return Me.YibfField
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Nullable Equals treats two Nothing values as equal and Nothing versus 0 as
                ' different. Setting 0 on an unset Yibf therefore raises "Yibf", while setting
                ' Nothing on an unset Yibf raises nothing.
                If (Me.YibfField.Equals(value) <> True) Then
                    Me.YibfField = value
                    Me.OnPropertyChanged("Yibf")
                End If
            End Set
        End Property

    End Class

End Namespace
