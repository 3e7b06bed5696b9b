' Defines four serializable data-contract classes that are identical except for the element type
' of the array they carry, and each extends Sonuc. Each class keeps its array in a private backing
' field and exposes it through the Deger property. A data-contract serializer reads and writes
' that field under the contract name and namespace set in the class attributes. Assigning a
' different array raises Sonuc's OnPropertyChanged with "Deger", so bound listeners refresh only
' when the reference changes.
Option Strict On
Option Explicit On

Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
    
    ''' <summary>
    ''' The explicit Name and Namespace set the wire identity, so renaming the class does not change
    ''' the serialized form, but editing either string breaks matching with the other side of the
    ''' contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfYapDenRaporMusteriD3WTrpqc", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfYapDenRaporMusteriD3WTrpqc
        Inherits SelroTor.Servis_brirador.Sonuc
        
        ''' <summary>
        ''' OptionalField lets data without this member still deserialize; the field is then left as
        ''' Nothing, so callers must handle a null Deger.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SelroTor.Servis_brirador.YapDenRaporMusteri
        
        '''<summary>
        '''Gets or sets the Deger.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SelroTor.Servis_brirador.YapDenRaporMusteri()
            Get
                Return Me.DegerField
            End Get
            Set
                ' ReferenceEquals compares identity, not contents: assigning a new array with
                ' equal elements still notifies, while mutating elements of the current array in
                ' place raises nothing. Setting Nothing when the field is already Nothing is
                ' skipped.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    ' Notification follows the assignment, so handlers reading Deger see the new
                    ' array.
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as the first class, with YapDenRaporLabs elements and its own contract name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfYapDenRaporLabsD3WTrpqc", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfYapDenRaporLabsD3WTrpqc
        Inherits SelroTor.Servis_brirador.Sonuc
        
        ''' <summary>
        ''' A missing member on deserialization leaves this field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SelroTor.Servis_brirador.YapDenRaporLabs
        
        '''<summary>
        '''Gets or sets the Deger.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SelroTor.Servis_brirador.YapDenRaporLabs()
            Get
                Return Me.DegerField
            End Get
            Set
                ' An identity check, as in the other classes, so only a different array reference
                ' raises a change.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same wrapper pattern, here for YapDenRaporYapi arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfYapDenRaporYapiD3WTrpqc", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfYapDenRaporYapiD3WTrpqc
        Inherits SelroTor.Servis_brirador.Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SelroTor.Servis_brirador.YapDenRaporYapi
        
        '''<summary>
        '''Gets or sets the Deger.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SelroTor.Servis_brirador.YapDenRaporYapi()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Reassigning the same array instance does nothing, even if its elements were
                ' edited in place.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same wrapper pattern, here for YapDenRaporRapor arrays, under its own contract name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfYapDenRaporRaporD3WTrpqc", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfYapDenRaporRaporD3WTrpqc
        Inherits SelroTor.Servis_brirador.Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SelroTor.Servis_brirador.YapDenRaporRapor
        
        '''<summary>
        '''Gets or sets the Deger.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SelroTor.Servis_brirador.YapDenRaporRapor()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Only a changed reference updates the field and notifies listeners.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
End Namespace
