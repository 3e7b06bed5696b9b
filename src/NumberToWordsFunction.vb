Imports System.Globalization
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Functions

''' <summary>
''' Spreadsheet function that writes a numeric argument out in words. A rejected argument gives an
''' empty text value rather than an error.
''' </summary>
Public NotInheritable Class NumberToWordsFunction

    Implements ICustomFunction

#Region "ICustomFunction Members"

    Public ReadOnly Property Name() As String Implements IFunction.Name

        Get

            Return StringTable.GetString(201737)
        End Get
    End Property

    Private ReadOnly Property Parameters() As ParameterInfo() Implements IFunction.Parameters
        Get
            Return _parameters

        End Get
    End Property

    Private ReadOnly _parameters As ParameterInfo()
    Private ReadOnly Property ReturnType() As ParameterType Implements IFunction.ReturnType
        Get
            Return CType(EmbeddedData.ReadInt32(36576), ParameterType)
        End Get
    End Property

    Private ReadOnly Property Volatile() As Boolean Implements IFunction.Volatile
        Get
            Return EmbeddedData.ReadInt32(36580) <> 0
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The parameter array is built once here and is only read afterwards. Only the one slot set
    ''' below gets a non-default ParameterInfo.
    ''' </summary>
    Public Sub New()
        Dim parametersTemp As ParameterInfo() = FunctionParameterInfoArrayFactory.CreateFunctionParameterInfos(EmbeddedData.ReadInt32(36976))
        parametersTemp(EmbeddedData.ReadInt32(36980)) = New ParameterInfo(CType(EmbeddedData.ReadInt32(36984), ParameterType), CType(EmbeddedData.ReadInt32(36988), ParameterAttributes))
        _parameters = parametersTemp
    End Sub

    Private Function Evaluate(ByVal parameters As IList(Of ParameterValue), ByVal context As EvaluationContext) As ParameterValue Implements IFunction.Evaluate

        ' A rejected first argument returns empty text before any conversion, so the later CDec
        ' never sees it.
        If If(Jungle.Invoke(SharedInstanceHolder001.Invoke(parameters, EmbeddedData.ReadInt32(36584))), 1, 0) = EmbeddedData.ReadInt32(36588) Then
            Return ValueFactory.Run("")

        End If
        ' CDec throws InvalidCastException for values it cannot convert. The check above is what
        ' keeps such values out.
        Dim sayi As Decimal = CDec(SharedHolder1273.Invoke(SharedInstanceHolder001.Invoke(parameters, EmbeddedData.ReadInt32(36592))))

        Dim yaziSayi As String = SharedInstanceHolder090.Invoke(SlotHolder043.Run(sayi, StringTable.GetString(90148)), ChrW(EmbeddedData.ReadInt32(36596)), ChrW(EmbeddedData.ReadInt32(36600)))

        ' The whole-number part is the text before the separator character. The format applied to
        ' sayi must always produce that character, or both slices lose their anchor.
        Dim basamaklar As String = StringSlicer.Invoke(yaziSayi, EmbeddedData.ReadInt32(36604), SharedHolder1402.Invoke(yaziSayi, ChrW(EmbeddedData.ReadInt32(36608))))

        Dim endeksler As String = StringSlicer.Invoke(yaziSayi, SharedHolder1402.Invoke(yaziSayi, ChrW(EmbeddedData.ReadInt32(36612))) + EmbeddedData.ReadInt32(36616), EmbeddedData.ReadInt32(36620))

        ' Index 0 of both digit tables is empty, so a zero digit adds no word. RoleHost must
        ' return 0 to 9; anything else throws IndexOutOfRangeException.
        Dim basamakCevir As String() = {"", StringTable.GetString(201467), StringTable.GetString(201474), StringTable.GetString(201481), StringTable.GetString(201486), StringTable.GetString(201495), StringTable.GetString(201502), StringTable.GetString(201511), StringTable.GetString(201520), StringTable.GetString(201531)}
        Dim basamakOncesi As String() = {"", StringTable.GetString(201542), StringTable.GetString(201547), StringTable.GetString(201558), StringTable.GetString(201567), StringTable.GetString(201576), StringTable.GetString(201585), StringTable.GetString(201598), StringTable.GetString(201611), StringTable.GetString(201624)}
        ' Six scale words, the last one empty. The divisor in the loop must keep the index within
        ' these six entries.
        Dim basamakIs As String() = {StringTable.GetString(201637), StringTable.GetString(201656), StringTable.GetString(201671), StringTable.GetString(201684), StringTable.GetString(201697), ""}
        Dim result As String = ""
        Dim groupCount As Integer = EmbeddedData.ReadInt32(36740)
        ' The loop bound below is built from the same groupCount, so this length and the loop's
        ' last slice must stay consistent.
        basamaklar = InstanceHolder064.Invoke(basamaklar, groupCount * EmbeddedData.ReadInt32(36744), ChrW(EmbeddedData.ReadInt32(36748)))
        For i As Integer = EmbeddedData.ReadInt32(36752) To groupCount * EmbeddedData.ReadInt32(36756) - EmbeddedData.ReadInt32(36760) Step EmbeddedData.ReadInt32(36836)
            Dim groupText As String = ""

            If If(SharedHolder048.Run(StringSlicer.Invoke(basamaklar, i, EmbeddedData.ReadInt32(36764)), StringTable.GetString(21255), EmbeddedData.ReadInt32(36768) <> 0) = EmbeddedData.ReadInt32(36772), 1, 0) = EmbeddedData.ReadInt32(36776) Then
                groupText = TextFormatter.Run(groupText, basamakCevir(RoleHost.Run(StringSlicer.Invoke(basamaklar, i, EmbeddedData.ReadInt32(36780)))), StringTable.GetString(201704))
            End If

            ' A group whose text matches this fixed string is replaced outright instead of being
            ' extended.
            If SharedHolder048.Run(groupText, StringTable.GetString(201711), EmbeddedData.ReadInt32(36784) <> 0) = EmbeddedData.ReadInt32(36788) Then
                groupText = StringTable.GetString(201704)
            End If

            groupText = NickelHolder.Run(groupText, basamakOncesi(RoleHost.Run(StringSlicer.Invoke(basamaklar, i + EmbeddedData.ReadInt32(36792), EmbeddedData.ReadInt32(36796)))))
            groupText = NickelHolder.Run(groupText, basamakCevir(RoleHost.Run(StringSlicer.Invoke(basamaklar, i + EmbeddedData.ReadInt32(36800), EmbeddedData.ReadInt32(36804)))))

            ' The scale word depends on comparing the group text with the empty string, so
            ' all-zero groups can be left without one.
            If If(SharedHolder048.Run(groupText, "", EmbeddedData.ReadInt32(36808) <> 0) = EmbeddedData.ReadInt32(36812), 1, 0) = EmbeddedData.ReadInt32(36816) Then
                groupText = NickelHolder.Run(groupText, basamakIs(CInt(Mantle.Run(i / EmbeddedData.ReadDouble(36820)))))
            End If

            If SharedHolder048.Run(groupText, StringTable.GetString(201724), EmbeddedData.ReadInt32(36828) <> 0) = EmbeddedData.ReadInt32(36832) Then
                groupText = StringTable.GetString(201697)
            End If

            result = NickelHolder.Run(result, groupText)

        Next

        If If(SharedHolder048.Run(result, "", EmbeddedData.ReadInt32(36840) <> 0) = EmbeddedData.ReadInt32(36844), 1, 0) = EmbeddedData.ReadInt32(36848) Then
            result = NickelHolder.Run(result, StringTable.GetString(201766))

        End If

        Dim uzunluk As Integer = ProtectedHolder97.Invoke(result)

        If If(SharedHolder048.Run(StringSlicer.Invoke(endeksler, EmbeddedData.ReadInt32(36852), EmbeddedData.ReadInt32(36856)), StringTable.GetString(21255), EmbeddedData.ReadInt32(36860) <> 0) = EmbeddedData.ReadInt32(36864), 1, 0) = EmbeddedData.ReadInt32(36868) Then
            result = NickelHolder.Run(result, basamakOncesi(RoleHost.Run(StringSlicer.Invoke(endeksler, EmbeddedData.ReadInt32(36872), EmbeddedData.ReadInt32(36876)))))
        End If

        If If(SharedHolder048.Run(StringSlicer.Invoke(endeksler, EmbeddedData.ReadInt32(36880), EmbeddedData.ReadInt32(36884)), StringTable.GetString(21255), EmbeddedData.ReadInt32(36888) <> 0) = EmbeddedData.ReadInt32(36892), 1, 0) = EmbeddedData.ReadInt32(36896) Then
            result = NickelHolder.Run(result, basamakCevir(RoleHost.Run(StringSlicer.Invoke(endeksler, EmbeddedData.ReadInt32(36900), EmbeddedData.ReadInt32(36904)))))
        End If

        ' The trailing word is added only when the fraction added text.
        If ProtectedHolder97.Invoke(result) > uzunluk Then
            result = NickelHolder.Run(result, StringTable.GetString(201775))
        Else
            result = NickelHolder.Run(result, "")
        End If
        Return ValueFactory.Run(result)

    End Function

    ''' <summary>
    ''' Same name for every culture, matching Name.
    ''' </summary>
    Private Function GetName(ByVal culture As CultureInfo) As String Implements IFunction.GetName
        Return StringTable.GetString(201737)
    End Function

End Class
