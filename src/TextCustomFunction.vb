#Region "Imports"

Imports DevExpress.Spreadsheet.Functions

#End Region

#Region "TextCustomFunction"

''' <summary>
''' Spreadsheet function that spells a cell amount out in words, three digits at a time, adding
''' "Đồng " after the whole part and again after the two decimal digits.
''' </summary>
Public NotInheritable Class TextCustomFunction
    Implements ICustomFunction


    Private Shared usedLetters As String

    Private ReadOnly _parameters() As ParameterInfo = New ParameterInfo() {
            New ParameterInfo(ParameterType.String, ParameterAttributes.None)
        }


    Public ReadOnly Property Name() As String Implements IFunction.Name
        Get
            Return "MaXongs"
        End Get
    End Property

    Private ReadOnly Property Parameters As ParameterInfo() Implements IFunction.Parameters
        Get
            Return _parameters
        End Get
    End Property

    Private ReadOnly Property ReturnType As ParameterType Implements IFunction.ReturnType
        Get
            Return ParameterType.String
        End Get
    End Property

    Private ReadOnly Property [Volatile] As Boolean Implements IFunction.Volatile
        Get
            Return False
        End Get
    End Property


    Private Function Evaluate(ByVal parameters As IList(Of ParameterValue), ByVal context As EvaluationContext) As ParameterValue Implements IFunction.Evaluate

        ' An error in the argument yields an empty string rather than an error value.
        If parameters(0).IsError Then Return ""

        Dim amount As Decimal = CDec(parameters(0).NumericValue)

        ' The format follows the current culture, so a comma separator becomes a dot before
        ' splitting. For example, 1234.5 becomes "1234.50".
        Dim amountText As String = amount.ToString("0.00").Replace(","c, "."c)

        Dim wholeDigits As String = amountText.Substring(0, amountText.IndexOf("."c))

        Dim fractionDigits As String = amountText.Substring(amountText.IndexOf("."c) + 1, 2)

        Dim result As String = ""

        Dim units() As String =
        {"", "Một ", "Hai ", "Ba ", "Bốn ", "Năm ", "Sáu ", "Bảy ", "Tám ", "Chín "}

        Dim tens() As String =
        {"", "Mười ", "Hai Mươi ", "Ba Mươi ", "Bốn Mươi ", "Năm Mươi ", "Sáu Mươi ", "Bảy Mươi ", "Tám Mươi ", "Chín Mươi "}

        Dim scales() As String =
        {"Triệu Tỷ ", "Nghìn Tỷ ", "Tỷ ", "Triệu ", "Nghìn ", ""}

        Dim groupCount As Integer = 6

        ' Padding to 18 digits gives six three-digit groups, and group position / 3 picks its
        ' scale word from scales. For example, 1234 becomes "000000000000001234".
        wholeDigits = wholeDigits.PadLeft(groupCount * 3, "0"c)

        For position As Integer = 0 To groupCount * 3 - 1 Step 3

            Dim groupText As String = ""

            If wholeDigits.Substring(position, 1) <> "0" Then
                groupText = groupText & units(CInt(wholeDigits.Substring(position, 1))) & "Trăm "
            End If

            If groupText = "Một Trăm " Then groupText = "Trăm "

            groupText = groupText & tens(CInt(wholeDigits.Substring(position + 1, 1)))

            groupText = groupText & units(CInt(wholeDigits.Substring(position + 2, 1)))

            ' An all-zero group adds no scale word.
            If groupText <> "" Then groupText = groupText & scales(CInt(position / 3))

            If groupText = "Một Nghìn " Then groupText = "Nghìn "

            result = result & groupText

        Next

        If result <> "" Then result = result & "Đồng "

        ' Lets the decimal words get their own "Đồng " only when a nonzero decimal digit was
        ' appended.
        Dim wholeLength As Integer = result.Length

        If fractionDigits.Substring(0, 1) <> "0" Then result = result & tens(CInt(fractionDigits.Substring(0, 1)))

        If fractionDigits.Substring(1, 1) <> "0" Then result = result & units(CInt(fractionDigits.Substring(1, 1)))

        If result.Length > wholeLength Then
            result = result & "Đồng "
        Else
            result = result & ""
        End If

        Return result
    End Function

    Private Function GetName(ByVal culture As System.Globalization.CultureInfo) As String Implements IFunction.GetName
        Return "MaXongs"
    End Function

End Class

#End Region
