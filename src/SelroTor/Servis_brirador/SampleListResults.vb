' Four data-contract result classes, each inheriting Sonuc and adding one array-valued Deger
' member. The classes differ only in the element type of that array: YapDenRaporNumuneno,
' YapDenRaporBeton, YapDenRaporCelik or YapDenRaporKarot. Setting Deger stores the array and calls
' the inherited OnPropertyChanged with "Deger", but only when a different array object is
' assigned.
Option Strict Off
Option Explicit On

Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
    
    ''' <summary>
    ''' The contract Name and Namespace are what the DataContractSerializer matches in the XML, so
    ''' changing either string stops this class from binding to the same wire data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfYapDenRaporNumunenoD3WTrpqc", [Namespace]:="http://schemas.datacontract" &  _
        ".org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfYapDenRaporNumunenoD3WTrpqc
        Inherits Sonuc
        
        ''' <summary>
        ''' OptionalField lets Serializable-based deserialization accept data that lacks this field,
        ''' leaving DegerField as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As YapDenRaporNumuneno
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As YapDenRaporNumuneno()
            Get
                Return Me.DegerField
            End Get
            Set
                ' The comparison is by reference. Reassigning the same array instance, even after
                ' editing its elements, raises no notification. A new array with equal contents
                ' does raise one. Assigning Nothing while the field is already Nothing is also
                ' skipped.
                If (Object.ReferenceEquals(Me.DegerField, value) <> True) Then
                    Me.DegerField = value
                    ' The field is updated before the notification, so handlers that read Deger
                    ' already see the new array.
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfYapDenRaporBetonD3WTrpqc", [Namespace]:="http://schemas.datacontract" &  _
        ".org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfYapDenRaporBetonD3WTrpqc
        Inherits Sonuc
        
        ''' <summary>
        ''' Same optional-field rule as the Numuneno class, here for YapDenRaporBeton elements.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As YapDenRaporBeton
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As YapDenRaporBeton()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Same reference check as above: in-place edits to the existing Beton array go
                ' unnoticed by listeners.
                If (Object.ReferenceEquals(Me.DegerField, value) <> True) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfYapDenRaporCelikD3WTrpqc", [Namespace]:="http://schemas.datacontract" &  _
        ".org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfYapDenRaporCelikD3WTrpqc
        Inherits Sonuc
        
        ''' <summary>
        ''' Nothing here means the element was absent from the received data, not that the array is
        ''' empty.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As YapDenRaporCelik
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As YapDenRaporCelik()
            Get
                Return Me.DegerField
            End Get
            Set
                ' The array is stored as given, without a copy, so the caller and this object
                ' share it.
                If (Object.ReferenceEquals(Me.DegerField, value) <> True) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfYapDenRaporKarotD3WTrpqc", [Namespace]:="http://schemas.datacontract" &  _
        ".org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfYapDenRaporKarotD3WTrpqc
        Inherits Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As YapDenRaporKarot
        
        ''' <summary>
        ''' A wire element with another name would leave this field Nothing, because the DataMember
        ''' name follows the Deger property name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As YapDenRaporKarot()
            Get
                Return Me.DegerField
            End Get
            Set
                ' This follows the same change rule: only a new array reference triggers the
                ' "Deger" notification.
                If (Object.ReferenceEquals(Me.DegerField, value) <> True) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
End Namespace
