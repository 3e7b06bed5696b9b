' Defines a serializable request object with one integer and three string members, exchanged with
' a service through the data contract serializer. Each data member property stores its value in a
' private backing field and raises PropertyChanged only when the value differs from the stored
' one. ExtensionData holds any members the service sends that this class does not declare, so they
' can be written back unchanged on the next send.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ZaltaTix
    
    ''' <summary>
    ''' The contract name and XML namespace must match what the service expects, or the serializer
    ''' will not bind incoming or outgoing members to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TaslakBelgeIstek", [Namespace]:="http://schemas.datacontract.org/2004/07/YapDenYDSServis"),  _
     System.SerializableAttribute()>  _
    Public Class TaslakBelgeIstek
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized so the Serializable path skips it; unknown members travel only
        ''' through the data contract serializer via ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets payloads that lack this member still deserialize, leaving IstekId at
        ''' 0 and the string fields at Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IstekIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServerIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TanitimKodField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VergiNoField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IstekId() As Integer
            Get
                Return Me.IstekIdField
            End Get
            Set
                ' Integer values are compared by value, so setting 5 twice raises the event only
                ' on the first change.
                If (Me.IstekIdField.Equals(value) <> true) Then
                    Me.IstekIdField = value
                    Me.OnPropertyChanged("IstekId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServerId() As String
            Get
                Return Me.ServerIdField
            End Get
            Set
                ' This is a reference comparison. A different string instance with the same text
                ' still counts as a change and raises the event, while Nothing to Nothing does
                ' not.
                If (Object.ReferenceEquals(Me.ServerIdField, value) <> true) Then
                    Me.ServerIdField = value
                    Me.OnPropertyChanged("ServerId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TanitimKod() As String
            Get
                Return Me.TanitimKodField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TanitimKodField, value) <> true) Then
                    Me.TanitimKodField = value
                    Me.OnPropertyChanged("TanitimKod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VergiNo() As String
            Get
                Return Me.VergiNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VergiNoField, value) <> true) Then
                    Me.VergiNoField = value
                    Me.OnPropertyChanged("VergiNo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must match the property name exactly, because listeners refresh by
        ''' that string. If no handlers are attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
