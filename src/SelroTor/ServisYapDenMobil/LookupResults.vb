' Client-side result types for a WCF service, each deriving from Sonuc and adding one Deger
' payload: an array of SilinenKayit, BetonFirma or Laboratuvar records, or a single Date. Each
' setter stores a new value and calls the inherited OnPropertyChanged("Deger") only when the value
' actually differs. Arrays are compared by reference and the Date by value. The DataContract names
' and the WcfHelper namespace must match what the service sends, or the payload will not bind.
Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil

    ''' <summary>
    ''' The Name and Namespace in this DataContract, not the VB class name, decide which type on the
    ''' wire maps to this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfSilinenKayitOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfSilinenKayitOF0CRfDP
        Inherits Sonuc

        ''' <summary>
        ''' OptionalField lets a serialized stream that lacks this member still deserialize, leaving
        ''' the array Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SilinenKayit

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SilinenKayit()
            Get
                Return Me.DegerField
            End Get
            Set
                ' A reference comparison means a new array with identical contents still triggers
                ' notification, while changing elements inside the current array never does.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfBetonFirmaOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfBetonFirmaOF0CRfDP
        Inherits Sonuc

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As BetonFirma

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As BetonFirma()
            Get
                Return Me.DegerField
            End Get
            Set
                ' The same reference test applies, so replace the whole BetonFirma array to get a
                ' change notification.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfLaboratuvarOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfArrayOfLaboratuvarOF0CRfDP
        Inherits Sonuc

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As Laboratuvar

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Laboratuvar()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Assigning the same Laboratuvar array instance again is silently ignored.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfdateTime", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper")>  _
    Public Class SonucOfdateTime
        Inherits Sonuc

        ''' <summary>
        ''' Date is a value type, so an absent member leaves Date's default value rather than
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As Date

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Date
            Get
                Return Me.DegerField
            End Get
            Set
                ' Date.Equals compares ticks only, so assigning the same moment with a different
                ' Kind does not store the value or notify.
                If (Date.Equals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
End Namespace
