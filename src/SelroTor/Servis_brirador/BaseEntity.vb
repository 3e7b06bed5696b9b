' Defines the common base for the service's data-contract entities. It keeps serialized members it
' does not recognise so they can be sent back, and it raises change notifications for bound
' properties. When reading, the DataContractSerializer stores any member it cannot map in
' ExtensionData, and when writing it emits them again. A newer payload therefore survives a
' read-modify-send cycle. Derived entities raise PropertyChanged by calling OnPropertyChanged from
' their setters. The KnownType list lets the serializer accept each listed derived entity where a
' BaseEntity is declared. A new derived type must be added to that list, or deserializing it
' through a BaseEntity member fails.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.Servis_brirador
    
    <Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     Global.System.Runtime.Serialization.DataContractAttribute(Name:="BaseEntity", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Labs)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Celik)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Yapi)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporLabs)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Musteri)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporMusteri)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporKarotNumune)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Tnumune)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporTnumune)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporCelik)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Karot)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.KarotNumune)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Mesaj)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Kullanici)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporKarot)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporNumuneno)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporRapor)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Rapor)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporKullanici)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Numuneno)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.CelikNumune)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporYapi)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.Beton)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporCelikNumune)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporBeton)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.BetonNumune)),  _
     Global.System.Runtime.Serialization.KnownTypeAttribute(GetType(SelroTor.Servis_brirador.YapDenRaporBetonNumune))>  _
    Partial Public Class BaseEntity
        Inherits Object
        Implements Global.System.Runtime.Serialization.IExtensibleDataObject, Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the unmapped members read by the data-contract serializer. NonSerialized keeps
        ''' this field out of the field-based formatter path that SerializableAttribute enables, so
        ''' only the DataContractSerializer path carries it.
        ''' </summary>
        <Global.System.NonSerializedAttribute()>  _
        Private extensionDataField As Global.System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The serializer sets this during deserialization and reads it back during serialization.
        ''' Replacing or clearing it drops the unknown members that would otherwise be written out
        ''' again.
        ''' </summary>
        Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raised with the changed property's name as a string, for example "Adres", so data
        ''' binding can refresh.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Callers pass the property name as a literal, so renaming a property without updating its
        ''' string leaves listeners matching a stale name.
        ''' </summary>
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            ' Copies the compiler-generated backing delegate to a local first. A handler removed
            ' on another thread between the test and the call then cannot leave the invoke on
            ' Nothing.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and no event is raised.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
