' Stands in for DevExpress: DevExpress.Spreadsheet workbook, worksheets and cells, with custom functions evaluated in "=NAME(arg, ...)" formulas; files are kept in a plain text form.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports DevExpress.Spreadsheet.Functions
Namespace DevExpress.Spreadsheet
    Public Enum DocumentFormat
        Undefined
        Xls
        Xlsx
    End Enum

    Public Interface IWorkbook
        ReadOnly Property Worksheets As WorksheetCollection
        ReadOnly Property CustomFunctions As List(Of ICustomFunction)
    End Interface

    Public Class Workbook
        Implements IWorkbook
        Private Const Header As String = "#stand-in spreadsheet"
        Friend ReadOnly Sheets As New List(Of Worksheet)
        Friend Event Changed As EventHandler
        Public ReadOnly Property CustomFunctions As New List(Of ICustomFunction) Implements IWorkbook.CustomFunctions
        Public ReadOnly Property Worksheets As WorksheetCollection Implements IWorkbook.Worksheets

        Public Sub New()
            Sheets.Add(New Worksheet(Me, "Sheet1"))
            Worksheets = New WorksheetCollection(Sheets)
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Friend Function LoadDocument(stream As Stream) As Boolean
            Dim lines As New List(Of String)
            Using reader As New StreamReader(stream, Encoding.UTF8, True, 1024, True)
                If reader.ReadLine() <> Header Then Return False
                Do While reader.Peek() >= 0
                    lines.Add(reader.ReadLine())
                Loop
            End Using
            Sheets.Clear()
            For Each line In lines
                Dim parts = line.Split(ControlChars.Tab)
                If parts.Length = 1 Then
                    Sheets.Add(New Worksheet(Me, parts(0)))
                Else
                    Sheets.Last().Data(parts(0)) = Convert.ChangeType(Uri.UnescapeDataString(parts(2)), CType(CInt(parts(1)), TypeCode), CultureInfo.InvariantCulture)
                End If
            Next
            If Sheets.Count = 0 Then Sheets.Add(New Worksheet(Me, "Sheet1"))
            OnChanged()
            Return True
        End Function

        Friend Sub SaveDocument(stream As Stream)
            Using writer As New StreamWriter(stream, New UTF8Encoding(False), 1024, True)
                writer.WriteLine(Header)
                For Each sheet In Sheets
                    writer.WriteLine(sheet.Name)
                    For Each cell In sheet.Data
                        writer.WriteLine(cell.Key & ControlChars.Tab & CInt(Type.GetTypeCode(cell.Value.GetType())) & ControlChars.Tab & Uri.EscapeDataString(Convert.ToString(cell.Value, CultureInfo.InvariantCulture)))
                    Next
                Next
            End Using
        End Sub
    End Class

    Public Class WorksheetCollection
        Private ReadOnly _sheets As List(Of Worksheet)

        Friend Sub New(sheets As List(Of Worksheet))
            _sheets = sheets
        End Sub

        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Return _sheets.First(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Workbook As Workbook
        Friend ReadOnly Data As New SortedDictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(workbook As Workbook, name As String)
            Me.Workbook = workbook
            Me.Name = name
            Cells = New CellCollection(Me)
        End Sub

        Public Property Name As String
        Public ReadOnly Property Cells As CellCollection

        Friend Function GetValue(reference As String, Optional depth As Integer = 0) As Object
            Dim value As Object = Nothing
            Data.TryGetValue(reference, value)
            Dim text = TryCast(value, String)
            If text Is Nothing OrElse Not text.StartsWith("=") Then Return value
            Try
                If depth > 64 Then Throw New InvalidOperationException("Circular reference")
                Dim formula = Regex.Match(text, "^=\s*([\w.]+)\s*\((.*)\)\s*$")
                Dim fn = Workbook.CustomFunctions.First(Function(f) String.Equals(f.Name, formula.Groups(1).Value, StringComparison.OrdinalIgnoreCase))
                Dim args As New List(Of ParameterValue)
                For Each arg As Match In Regex.Matches(formula.Groups(2).Value, """(?:[^""]|"""")*""|[^,\s][^,]*")
                    Dim token = arg.Value.Trim()
                    Dim number As Double
                    If token.StartsWith("""") Then
                        args.Add(New ParameterValue(token.Substring(1, token.Length - 2).Replace("""""", """")))
                    ElseIf Double.TryParse(token, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then
                        args.Add(New ParameterValue(number))
                    Else
                        args.Add(New ParameterValue(GetValue(Cells(token.Replace("$", "")).Reference, depth + 1)))
                    End If
                Next
                Return fn.Evaluate(args, New EvaluationContext()).Value
            Catch ex As Exception
                Return ex
            End Try
        End Function
    End Class

    Public Class CellCollection
        Private ReadOnly _sheet As Worksheet

        Friend Sub New(sheet As Worksheet)
            _sheet = sheet
        End Sub

        Default Public ReadOnly Property Item(reference As String) As Cell
            Get
                If Not Regex.IsMatch(reference, "^[A-Za-z]{1,3}[0-9]+$") Then Throw New ArgumentException("Invalid cell reference: " & reference)
                Return New Cell(_sheet, reference.ToUpperInvariant())
            End Get
        End Property
    End Class

    Public Class Cell
        Private ReadOnly _sheet As Worksheet
        Friend ReadOnly Reference As String

        Friend Sub New(sheet As Worksheet, reference As String)
            _sheet = sheet
            Me.Reference = reference
        End Sub

        Public Property Value As Object
            Get
                Return _sheet.GetValue(Reference)
            End Get
            Set(value As Object)
                SetValue(value)
            End Set
        End Property

        Public Sub SetValue(value As Object)
            If value Is Nothing OrElse TypeOf value Is DBNull Then _sheet.Data.Remove(Reference) Else _sheet.Data(Reference) = value
            _sheet.Workbook.OnChanged()
        End Sub
    End Class
End Namespace
