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

        Dim so As Decimal = CDec(parameters(0).NumericValue)

        ' The format follows the current culture, so a comma separator becomes a dot before
        ' splitting. For example, 1234.5 becomes "1234.50".
        Dim chs As String = so.ToString("0.00").Replace(","c, "."c)

        Dim sofull As String = chs.Substring(0, chs.IndexOf("."c))

        Dim phanle As String = chs.Substring(chs.IndexOf("."c) + 1, 2)

        Dim kq As String = ""

        Dim giados() As String =
        {"", "Một ", "Hai ", "Ba ", "Bốn ", "Năm ", "Sáu ", "Bảy ", "Tám ", "Chín "}

        Dim vds() As String =
        {"", "Mười ", "Hai Mươi ", "Ba Mươi ", "Bốn Mươi ", "Năm Mươi ", "Sáu Mươi ", "Bảy Mươi ", "Tám Mươi ", "Chín Mươi "}

        Dim lens() As String =
        {"Triệu Tỷ ", "Nghìn Tỷ ", "Tỷ ", "Triệu ", "Nghìn ", ""}

        Dim sonhom As Integer = 6

        ' Padding to 18 digits gives six three-digit groups, and group vitri / 3 picks its
        ' scale word from lens. For example, 1234 becomes "000000000000001234".
        sofull = sofull.PadLeft(sonhom * 3, "0"c)

        For vitri As Integer = 0 To sonhom * 3 - 1 Step 3

            Dim bientam As String = ""

            If sofull.Substring(vitri, 1) <> "0" Then
                bientam = bientam & giados(CInt(sofull.Substring(vitri, 1))) & "Trăm "
            End If

            If bientam = "Một Trăm " Then bientam = "Trăm "

            bientam = bientam & vds(CInt(sofull.Substring(vitri + 1, 1)))

            bientam = bientam & giados(CInt(sofull.Substring(vitri + 2, 1)))

            ' An all-zero group adds no scale word.
            If bientam <> "" Then bientam = bientam & lens(CInt(vitri / 3))

            If bientam = "Một Nghìn " Then bientam = "Nghìn "

            kq = kq & bientam

        Next

        If kq <> "" Then kq = kq & "Đồng "

        ' Lets the decimal words get their own "Đồng " only when a nonzero decimal digit was
        ' appended.
        Dim dodai As Integer = kq.Length

        If phanle.Substring(0, 1) <> "0" Then kq = kq & vds(CInt(phanle.Substring(0, 1)))

        If phanle.Substring(1, 1) <> "0" Then kq = kq & giados(CInt(phanle.Substring(1, 1)))

        If kq.Length > dodai Then
            kq = kq & "Đồng "
        Else
            kq = kq & ""
        End If

        Return kq
    End Function

    Private Function GetName(ByVal culture As System.Globalization.CultureInfo) As String Implements IFunction.GetName
        Return "MaXongs"
    End Function

End Class

#End Region
