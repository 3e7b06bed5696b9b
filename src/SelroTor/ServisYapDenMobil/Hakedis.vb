' Holds one record of twelve values that is exchanged through the System.Runtime.Serialization
' data contract serializer and can also be handled by formatters that rely on the Serializable
' attribute. Each value is kept in a private backing field and is reached only through a property
' of the same name. Each setter compares the incoming value with the stored one. Only when they
' differ does it store the value and then call the inherited OnPropertyChanged with the property's
' name. As a result, a listener gets at most one notification per assignment, and none for a
' repeated value.
Imports App.Forms
Namespace Global.SelroTor.ServisYapDenMobil
    
    ''' <summary>
    ''' The Name and Namespace given here, not the class name, identify this type in serialized
    ''' messages, so changing either stops data from matching the other side's contract. Properties
    ''' carry no explicit member names, so renaming a property also renames its element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Hakedis", [Namespace]:="http://schemas.datacontract.org/2004/07/Entity"),  _
     System.SerializableAttribute()>  _
    Public Class Hakedis
        Inherits BaseSecurityEntity
        
        ''' <summary>
        ''' OptionalField lets formatters that use the Serializable attribute read a stream that
        ''' lacks this field. The field then keeps its default: Nothing for the nullable dates and
        ''' strings, 0 for the numbers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelediyeyeVerilmeTarihiField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DenetimYuzdesiField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DurumuField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FaturaTarihiNosuField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HakedisNoField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OnayTarihiField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OranField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SantiyeIdField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TahsilatTarihiField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Unlike the three nullable dates, this one cannot be empty, so when it is absent it holds
        ''' Date.MinValue rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TarihField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToplamOranField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TutarField As Decimal
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BelediyeyeVerilmeTarihi() As System.Nullable(Of Date)
            Get
                Return Me.BelediyeyeVerilmeTarihiField
            End Get
            Set
                ' Nullable(Of Date).Equals treats two empty values as equal and an empty value and
                ' a date as different. Clearing an already empty date therefore raises nothing,
                ' while setting a date on an empty one does. Dates with equal ticks but a
                ' different Kind also compare equal, so the old Kind is kept.
                If (Me.BelediyeyeVerilmeTarihiField.Equals(value) <> true) Then
                    Me.BelediyeyeVerilmeTarihiField = value
                    ' The notification comes after the assignment, so a handler that reads the
                    ' property sees the new value. The serializer fills these properties through
                    ' their setters, so reading a message also notifies for each value that
                    ' differs from the default.
                    Me.OnPropertyChanged("BelediyeyeVerilmeTarihi")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DenetimYuzdesi() As Decimal
            Get
                Return Me.DenetimYuzdesiField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. With 12.5 stored,
                ' assigning 12.50 counts as no change, so the field keeps 12.5 and nothing is
                ' raised.
                If (Me.DenetimYuzdesiField.Equals(value) <> true) Then
                    Me.DenetimYuzdesiField = value
                    Me.OnPropertyChanged("DenetimYuzdesi")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Durumu() As String
            Get
                Return Me.DurumuField
            End Get
            Set
                ' Strings are compared by reference, not by text. A different string instance
                ' holding the same characters counts as a change and notifies, while assigning
                ' Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.DurumuField, value) <> true) Then
                    Me.DurumuField = value
                    Me.OnPropertyChanged("Durumu")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FaturaTarihiNosu() As String
            Get
                Return Me.FaturaTarihiNosuField
            End Get
            Set
                ' Uses the same reference comparison as Durumu, so equal text in a new instance
                ' still triggers a notification.
                If (Object.ReferenceEquals(Me.FaturaTarihiNosuField, value) <> true) Then
                    Me.FaturaTarihiNosuField = value
                    Me.OnPropertyChanged("FaturaTarihiNosu")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HakedisNo() As Integer
            Get
                Return Me.HakedisNoField
            End Get
            Set
                ' Integer equality is exact, so any different number, including 0 after a nonzero
                ' value, notifies.
                If (Me.HakedisNoField.Equals(value) <> true) Then
                    Me.HakedisNoField = value
                    Me.OnPropertyChanged("HakedisNo")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OnayTarihi() As System.Nullable(Of Date)
            Get
                Return Me.OnayTarihiField
            End Get
            Set
                If (Me.OnayTarihiField.Equals(value) <> true) Then
                    Me.OnayTarihiField = value
                    Me.OnPropertyChanged("OnayTarihi")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Oran() As Decimal
            Get
                Return Me.OranField
            End Get
            Set
                If (Me.OranField.Equals(value) <> true) Then
                    Me.OranField = value
                    Me.OnPropertyChanged("Oran")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SantiyeId() As Long
            Get
                Return Me.SantiyeIdField
            End Get
            Set
                ' Holds 0 until it is set or read from a message, and setting 0 again on a fresh
                ' instance raises nothing.
                If (Me.SantiyeIdField.Equals(value) <> true) Then
                    Me.SantiyeIdField = value
                    Me.OnPropertyChanged("SantiyeId")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TahsilatTarihi() As System.Nullable(Of Date)
            Get
                Return Me.TahsilatTarihiField
            End Get
            Set
                If (Me.TahsilatTarihiField.Equals(value) <> true) Then
                    Me.TahsilatTarihiField = value
                    Me.OnPropertyChanged("TahsilatTarihi")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tarih() As Date
            Get
                Return Me.TarihField
            End Get
            Set
                ' Date equality compares ticks only, so a date with the same instant but a
                ' different Kind is ignored and the stored Kind is kept.
                If (Me.TarihField.Equals(value) <> true) Then
                    Me.TarihField = value
                    Me.OnPropertyChanged("Tarih")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ToplamOran() As Decimal
            Get
                Return Me.ToplamOranField
            End Get
            Set
                If (Me.ToplamOranField.Equals(value) <> true) Then
                    Me.ToplamOranField = value
                    Me.OnPropertyChanged("ToplamOran")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tutar() As Decimal
            Get
                Return Me.TutarField
            End Get
            Set
                ' Behaves like the other decimal setters: 100 and 100.00 compare equal, so the
                ' stored scale does not change.
                If (Me.TutarField.Equals(value) <> true) Then
                    Me.TutarField = value
                    Me.OnPropertyChanged("Tutar")
                End If
            End Set
        End Property
    End Class
End Namespace
