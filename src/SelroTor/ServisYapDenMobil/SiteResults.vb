' Wraps service call results so that each subclass of Sonuc carries one typed payload in Deger: a
' string, or an array of SantiyeNot, Imalat or ImalatFoto. The serializer fills these objects from
' messages in the WcfHelper contract namespace. Every Deger setter stores the new value and then
' calls the inherited OnPropertyChanged("Deger"), but only when the reference differs from the one
' already held.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfstring", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfstring
        Inherits Sonuc
        
        ''' <summary>
        ''' OptionalField lets a serialized stream that lacks this value still deserialize, leaving
        ''' the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As String
            Get
                Return Me.DegerField
            End Get
            Set
                ' This compares references, not text. An equal string held in a different instance
                ' still raises the notification, while assigning the same instance, or Nothing
                ' over Nothing, raises none.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfSantiyeNotOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfSantiyeNotOF0CRfDP
        Inherits Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As SantiyeNot
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As SantiyeNot()
            Get
                Return Me.DegerField
            End Get
            Set
                ' Only replacing the whole array raises a notification. Changing elements inside
                ' the current array raises nothing, so listeners stay stale until a new array is
                ' assigned.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfImalatOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfImalatOF0CRfDP
        Inherits Sonuc
        
        ''' <summary>
        ''' When the payload is absent from the message, this stays Nothing rather than becoming an
        ''' empty array, so callers must check for Nothing before counting items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As Imalat
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As Imalat()
            Get
                Return Me.DegerField
            End Get
            Set
                ' The rule is the same as for the other payloads: an empty new array still
                ' notifies because it is a different reference from the old one.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SonucOfArrayOfImalatFotoOF0CRfDP", [Namespace]:="http://schemas.datacontract.org/2004/07/WcfHelper"),  _
     System.SerializableAttribute()>  _
    Public Class SonucOfArrayOfImalatFotoOF0CRfDP
        Inherits Sonuc
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DegerField() As ImalatFoto
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Deger() As ImalatFoto()
            Get
                Return Me.DegerField
            End Get
            Set
                ' When Nothing replaces an existing array, the notification is still raised.
                ' Nothing assigned over Nothing is skipped.
                If (Object.ReferenceEquals(Me.DegerField, value) <> true) Then
                    Me.DegerField = value
                    Me.OnPropertyChanged("Deger")
                End If
            End Set
        End Property
    End Class
    
End Namespace
