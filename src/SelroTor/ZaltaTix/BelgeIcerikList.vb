' Carries one document entry (description, name, type, group name, update date, raw byte content,
' integer id, code and required flag) as a data contract that a service client sends and receives.
' The data contract serializer reads and writes each property marked DataMember, and ExtensionData
' keeps any incoming elements the class does not declare so they survive being sent back. Every
' setter first compares the stored value with the new one, and only on a difference stores it and
' calls OnPropertyChanged. Bindings therefore see real changes without repeated notifications.
Imports App.Forms
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace Global.SelroTor.ZaltaTix
    
    <System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/YapDenYDSServis", Name:="BelgeIcerikList"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BelgeIcerikList
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of Serializable-style formatting; the data contract serializer reaches this
        ''' value through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a Serializable-style stream that lacks this field still load, leaving
        ''' the default: Nothing for strings and arrays, zero, False or Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AciklamaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelgeTipiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GrupAdiField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GuncellemeTarihField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IcerikField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TanitimKodField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZorunluField As Boolean
        
        ''' <summary>
        ''' The serializer fills this while reading members the class does not declare and writes
        ''' them out again, so a read-then-write round trip keeps them.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning a distinct instance
                ' holding the same text raises the event. Assigning the same instance, or Nothing
                ' when the field is already Nothing, does not.
                If (Object.ReferenceEquals(Me.AciklamaField, value) <> true) Then
                    Me.AciklamaField = value
                    Me.OnPropertyChanged("Aciklama")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BelgeAdi() As String
            Get
                Return Me.BelgeAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BelgeAdiField, value) <> true) Then
                    Me.BelgeAdiField = value
                    Me.OnPropertyChanged("BelgeAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BelgeTipi() As String
            Get
                Return Me.BelgeTipiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BelgeTipiField, value) <> true) Then
                    Me.BelgeTipiField = value
                    Me.OnPropertyChanged("BelgeTipi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GrupAdi() As String
            Get
                Return Me.GrupAdiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GrupAdiField, value) <> true) Then
                    Me.GrupAdiField = value
                    Me.OnPropertyChanged("GrupAdi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GuncellemeTarih() As Date
            Get
                Return Me.GuncellemeTarihField
            End Get
            Set
                ' Date.Equals compares ticks only. Setting an equal date with a different Kind
                ' raises no event and keeps the old Kind.
                If (Me.GuncellemeTarihField.Equals(value) <> true) Then
                    Me.GuncellemeTarihField = value
                    Me.OnPropertyChanged("GuncellemeTarih")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Icerik() As Byte()
            Get
                Return Me.IcerikField
            End Get
            Set
                ' Only the array reference is compared. Editing bytes inside the current array and
                ' assigning it back raises nothing. A new array with identical bytes raises
                ' "Icerik".
                If (Object.ReferenceEquals(Me.IcerikField, value) <> true) Then
                    Me.IcerikField = value
                    Me.OnPropertyChanged("Icerik")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Value comparison: setting Id from 0 to 0 raises nothing, while 0 to 5 stores 5
                ' and raises "Id" once.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.OnPropertyChanged("Id")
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
        Public Property Zorunlu() As Boolean
            Get
                Return Me.ZorunluField
            End Get
            Set
                ' Setting True while already True is skipped; only a real flip notifies listeners.
                If (Me.ZorunluField.Equals(value) <> true) Then
                    Me.ZorunluField = value
                    Me.OnPropertyChanged("Zorunlu")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners match notifications by the property name string. Each setter passes its own
        ''' property's exact name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for properties it adds. Renaming a
        ''' property without changing its string here breaks bindings silently.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so a setter works without
            ' subscribers. Handlers run synchronously inside the setter, after the field is
            ' already updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
