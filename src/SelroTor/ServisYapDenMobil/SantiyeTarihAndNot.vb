' Defines two serializable entity classes, SantiyeTarih and SantiyeNot, that inherit
' BaseSecurityEntity and expose each private backing field through a DataMember property. Each
' setter compares the incoming value with the stored one and only on a difference stores it and
' calls the inherited OnPropertyChanged with the property's own name. Unchanged assignments
' therefs cause no notification. Every backing field carries OptionalField, so formatter-based
' deserialization of a stream that lacks a field leaves it at its type default instead of
' throwing.
Option Strict On
Option Explicit On


Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil
    
    ''' <summary>
    ''' Serializable lets the formatter serializers read and write the private fields directly.
    ''' DataContract fixes the wire name SantiyeTarih in the Entity contract namespace, so renaming
    ''' the class does not change the contract, but changing Name does.
    ''' </summary>
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="SantiyeTarih", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SantiyeTarih
        Inherits Global.SelroTor.ServisYapDenMobil.BaseSecurityEntity
        
        ''' <summary>
        ''' All seven date fields are Nullable(Of Date), so an unset date travels as Nothing rather
        ''' than as DateTime.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FesihField As Global.System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsBitimField As Global.System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IskanField As Global.System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsyeriTeslimField As Global.System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuhsatField As Global.System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SozlesmeField As Global.System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private YibfAlinmaField As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' The DataMember sits on the property, not the field, so data-contract serialization goes
        ''' through the getter and setter, and the setter's notification logic also runs while
        ''' deserializing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Fesih() As Global.System.Nullable(Of Date)
            Get
                Return Me.FesihField
            End Get
            Set
                ' Nullable equality treats two Nothing values as equal and Nothing against a date
                ' as unequal. For example, with FesihField Nothing, assigning Nothing skips the
                ' block, while assigning any date stores it and raises "Fesih".
                If (Me.FesihField.Equals(value) <> true) Then
                    Me.FesihField = value
                    ' The name string must match the property name exactly, because it is passed
                    ' as a literal and no check ties it to the property.
                    Me.OnPropertyChanged("Fesih")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsBitim() As Global.System.Nullable(Of Date)
            Get
                Return Me.IsBitimField
            End Get
            Set
                ' The same rule as Fesih applies here. Assigning a date equal to the stored one,
                ' kind and ticks alike, is a no-op.
                If (Me.IsBitimField.Equals(value) <> true) Then
                    Me.IsBitimField = value
                    Me.OnPropertyChanged("IsBitim")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Iskan() As Global.System.Nullable(Of Date)
            Get
                Return Me.IskanField
            End Get
            Set
                If (Me.IskanField.Equals(value) <> true) Then
                    Me.IskanField = value
                    Me.OnPropertyChanged("Iskan")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsyeriTeslim() As Global.System.Nullable(Of Date)
            Get
                Return Me.IsyeriTeslimField
            End Get
            Set
                If (Me.IsyeriTeslimField.Equals(value) <> true) Then
                    Me.IsyeriTeslimField = value
                    Me.OnPropertyChanged("IsyeriTeslim")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ruhsat() As Global.System.Nullable(Of Date)
            Get
                Return Me.RuhsatField
            End Get
            Set
                ' Because the comparison runs before the assignment, clearing a set date to
                ' Nothing counts as a change and raises "Ruhsat" once. A second clear does
                ' nothing.
                If (Me.RuhsatField.Equals(value) <> true) Then
                    Me.RuhsatField = value
                    Me.OnPropertyChanged("Ruhsat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sozlesme() As Global.System.Nullable(Of Date)
            Get
                Return Me.SozlesmeField
            End Get
            Set
                If (Me.SozlesmeField.Equals(value) <> true) Then
                    Me.SozlesmeField = value
                    Me.OnPropertyChanged("Sozlesme")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property YibfAlinma() As Global.System.Nullable(Of Date)
            Get
                Return Me.YibfAlinmaField
            End Get
            Set
                ' This is the last of the seven identical date setters. Each one raises only its
                ' own property name, never the others.
                If (Me.YibfAlinmaField.Equals(value) <> true) Then
                    Me.YibfAlinmaField = value
                    Me.OnPropertyChanged("YibfAlinma")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class gets the wire name SantiyeNot. Unlike SantiyeTarih, it mixes nullable members
    ''' with plain value-type members that can never be Nothing.
    ''' </summary>
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="SantiyeNot", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class SantiyeNot
        Inherits Global.SelroTor.ServisYapDenMobil.BaseSecurityEntity
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AciklamaField As String
        
        ''' <summary>
        ''' This is a plain Integer, so a missing value arrives as 0 and cannot be told apart from
        ''' an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EslemeDurumuField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HatirlatmaTarihiField As Global.System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KaydedenIdField As Global.System.Nullable(Of Long)
        
        ''' <summary>
        ''' KayitTarihi is a non-nullable Date, so when unset it holds DateTime.MinValue rather than
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KayitTarihiField As Date
        
        ''' <summary>
        ''' A missing SantiyeId deserializes to 0, which the type cannot separate from a real 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SantiyeIdField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TamamlandiField As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Aciklama() As String
            Get
                Return Me.AciklamaField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning Nothing over
                ' Nothing skips the block. Assigning a separately built String with the same text
                ' as the current one still stores it and raises "Aciklama".
                If (Object.ReferenceEquals(Me.AciklamaField, value) <> true) Then
                    Me.AciklamaField = value
                    Me.OnPropertyChanged("Aciklama")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EslemeDurumu() As Integer
            Get
                Return Me.EslemeDurumuField
            End Get
            Set
                ' Integer.Equals compares values, so setting EslemeDurumu from 2 to 2 raises
                ' nothing, while setting it from 2 to 3 raises "EslemeDurumu".
                If (Me.EslemeDurumuField.Equals(value) <> true) Then
                    Me.EslemeDurumuField = value
                    Me.OnPropertyChanged("EslemeDurumu")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HatirlatmaTarihi() As Global.System.Nullable(Of Date)
            Get
                Return Me.HatirlatmaTarihiField
            End Get
            Set
                If (Me.HatirlatmaTarihiField.Equals(value) <> true) Then
                    Me.HatirlatmaTarihiField = value
                    Me.OnPropertyChanged("HatirlatmaTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KaydedenId() As Global.System.Nullable(Of Long)
            Get
                Return Me.KaydedenIdField
            End Get
            Set
                ' Nullable(Of Long) follows the same null rules as the dates. Going from Nothing
                ' to 0 counts as a change, because Nothing and 0 are unequal.
                If (Me.KaydedenIdField.Equals(value) <> true) Then
                    Me.KaydedenIdField = value
                    Me.OnPropertyChanged("KaydedenId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KayitTarihi() As Date
            Get
                Return Me.KayitTarihiField
            End Get
            Set
                ' The check is on a plain Date, so assigning DateTime.MinValue to a fresh instance
                ' raises nothing, because the field already holds that default.
                If (Me.KayitTarihiField.Equals(value) <> true) Then
                    Me.KayitTarihiField = value
                    Me.OnPropertyChanged("KayitTarihi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SantiyeId() As Long
            Get
                Return Me.SantiyeIdField
            End Get
            Set
                ' Changing SantiyeId only replaces the stored number and raises "SantiyeId".
                ' Nothing in this class checks that the value is positive.
                If (Me.SantiyeIdField.Equals(value) <> true) Then
                    Me.SantiyeIdField = value
                    Me.OnPropertyChanged("SantiyeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tamamlandi() As Boolean
            Get
                Return Me.TamamlandiField
            End Get
            Set
                ' Boolean equality means only an actual flip between True and False stores the
                ' value and raises "Tamamlandi".
                If (Me.TamamlandiField.Equals(value) <> true) Then
                    Me.TamamlandiField = value
                    Me.OnPropertyChanged("Tamamlandi")
                End If
            End Set
        End Property
    End Class
    
End Namespace
