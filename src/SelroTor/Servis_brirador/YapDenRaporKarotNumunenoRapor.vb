' Defines three serializable data-contract types that extend the Karot, Numuneno and Rapor types
' with a Lab number, name and EnumsCesit fields, and sample arrays, under the Entity.YapDenRapor
' contract namespace. Each class keeps its values in private fields and exposes them through
' DataMember properties. A setter assigns the value and calls the inherited OnPropertyChanged only
' when the new value differs from the stored one, so bound views are not notified redundantly.
' Instances cross the service boundary through DataContract serialization, which matches types by
' the Name and Namespace given in each attribute.
Imports App.Forms
Namespace Global.SelroTor.Servis_brirador

    ''' <summary>
    ''' The serializer matches this type on the wire by the contract Name and Namespace, not by the
    ''' VB class name, so changing either breaks exchange with the other side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="YapDenRaporKarot", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor")>  _
    Public Class YapDenRaporKarot
        Inherits Karot

        ''' <summary>
        ''' OptionalField lets deserialization succeed when a payload lacks this field, which then
        ''' stays at its default of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LabField As Integer

        ''' <summary>
        ''' Both sample arrays default to Nothing until assigned, so callers must check for Nothing
        ''' before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NumunelerYapDenRaporField() As YapDenRaporKarotNumune

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TNumunelerYapDenRaporField() As YapDenRaporTnumune

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set
                ' Integer comparison is by value, so assigning 5 when Lab is already 5 changes
                ' nothing and raises no notification.
                If (Me.LabField.Equals(value) <> True) Then
                    Me.LabField = value
                    Me.OnPropertyChanged("Lab")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NumunelerYapDenRapor() As YapDenRaporKarotNumune()
            Get
                Return Me.NumunelerYapDenRaporField
            End Get
            Set
                ' Arrays are compared by reference. A new array with identical elements still
                ' triggers a notification, while changing elements of the current array in place
                ' raises none.
                If (Object.ReferenceEquals(Me.NumunelerYapDenRaporField, value) <> True) Then
                    Me.NumunelerYapDenRaporField = value
                    Me.OnPropertyChanged("NumunelerYapDenRapor")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TNumunelerYapDenRapor() As YapDenRaporTnumune()
            Get
                Return Me.TNumunelerYapDenRaporField
            End Get
            Set
                ' The same reference rule applies here as for NumunelerYapDenRapor.
                If (Object.ReferenceEquals(Me.TNumunelerYapDenRaporField, value) <> True) Then
                    Me.TNumunelerYapDenRaporField = value
                    Me.OnPropertyChanged("TNumunelerYapDenRapor")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="YapDenRaporNumuneno", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor")>  _
    Public Class YapDenRaporNumuneno
        Inherits Numuneno

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CesitAdiField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CesitEnumField As EnumsCesit

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LabField As Integer

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CesitAdi() As String
            Get
                Return Me.CesitAdiField
            End Get
            Set
                ' Strings are compared by reference here, so a different String instance with the
                ' same text as the current one is still assigned and still raises CesitAdi.
                If (Object.ReferenceEquals(Me.CesitAdiField, value) <> True) Then
                    Me.CesitAdiField = value
                    Me.OnPropertyChanged("CesitAdi")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CesitEnum() As EnumsCesit
            Get
                Return Me.CesitEnumField
            End Get
            Set
                ' Enum Equals compares the underlying values, so only a change to a different
                ' member raises CesitEnum.
                If (Me.CesitEnumField.Equals(value) <> True) Then
                    Me.CesitEnumField = value
                    Me.OnPropertyChanged("CesitEnum")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set
                If (Me.LabField.Equals(value) <> True) Then
                    Me.LabField = value
                    Me.OnPropertyChanged("Lab")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="YapDenRaporRapor", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity.YapDenRapor")>  _
    Public Class YapDenRaporRapor
        Inherits Rapor

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CinsAdiField As String

        ''' <summary>
        ''' CinsEnum uses the same EnumsCesit enum type as YapDenRaporNumuneno.CesitEnum.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CinsEnumField As EnumsCesit

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LabField As Integer

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CinsAdi() As String
            Get
                Return Me.CinsAdiField
            End Get
            Set
                ' As with CesitAdi, an equal string held in a different instance still counts as a
                ' change.
                If (Object.ReferenceEquals(Me.CinsAdiField, value) <> True) Then
                    Me.CinsAdiField = value
                    Me.OnPropertyChanged("CinsAdi")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CinsEnum() As EnumsCesit
            Get
                Return Me.CinsEnumField
            End Get
            Set
                If (Me.CinsEnumField.Equals(value) <> True) Then
                    Me.CinsEnumField = value
                    Me.OnPropertyChanged("CinsEnum")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Lab() As Integer
            Get
                Return Me.LabField
            End Get
            Set
                ' Each of the three classes keeps its own Lab field, so setting Lab on a report
                ' instance does not change any Karot or Numuneno instance.
                If (Me.LabField.Equals(value) <> True) Then
                    Me.LabField = value
                    Me.OnPropertyChanged("Lab")
                End If
            End Set
        End Property
    End Class

End Namespace
