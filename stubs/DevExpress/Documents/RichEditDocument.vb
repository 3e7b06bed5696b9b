' Stands in for DevExpress: DevExpress.XtraRichEdit.API.Native, the document of a RichEditControl with its positions, ranges, sections and character formatting.
Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.XtraRichEdit
Namespace DevExpress.XtraRichEdit.API.Native
    <Flags>
    Public Enum SearchOptions
        None = 0
        CaseSensitive = 1
        WholeWord = 2
    End Enum

    Public Enum SectionStartType
        Continuous
        Column
        NextPage
        EvenPage
        OddPage
    End Enum

    Public Class DocumentPosition
        Private ReadOnly _offset As Integer
        Friend Sub New(offset As Integer)
            _offset = offset
        End Sub
        Public Function ToInt() As Integer
            Return _offset
        End Function
    End Class

    Public Class DocumentRange
        Friend Sub New(start As Integer, length As Integer)
            Me.Start = New DocumentPosition(start)
            Me.End = New DocumentPosition(start + length)
            Me.Length = length
        End Sub
        Public ReadOnly Property Start As DocumentPosition
        Public ReadOnly Property [End] As DocumentPosition
        Public ReadOnly Property Length As Integer
    End Class

    Public Class CharacterProperties
        Friend ReadOnly Range As DocumentRange
        Friend Sub New(range As DocumentRange)
            Me.Range = range
        End Sub
        Public Property ForeColor As Color?
    End Class

    Public Class Section
        Public Property StartType As SectionStartType
    End Class

    Public Class Document
        Private ReadOnly _box As RichTextBox

        Friend Sub New(box As RichTextBox)
            _box = box
        End Sub

        Public ReadOnly Property Range As DocumentRange
            Get
                Return New DocumentRange(0, _box.TextLength)
            End Get
        End Property

        Public ReadOnly Property CaretPosition As DocumentPosition
            Get
                Return New DocumentPosition(_box.SelectionStart)
            End Get
        End Property

        Private Sub Replace(range As DocumentRange, text As String)
            _box.Select(range.Start.ToInt(), range.Length)
            If text.StartsWith("{\rtf") Then _box.SelectedRtf = text Else _box.SelectedText = text
        End Sub

        Public Function InsertText(position As DocumentPosition, text As String) As DocumentRange
            Replace(New DocumentRange(position.ToInt(), 0), text)
            Return New DocumentRange(position.ToInt(), text.Length)
        End Function

        Public Function InsertSection(position As DocumentPosition) As Section
            InsertText(position, vbLf)
            Return New Section()
        End Function

        Public Sub AppendDocumentContent(stream As Stream, Optional format As DocumentFormat = DocumentFormat.Undefined)
            Replace(New DocumentRange(_box.TextLength, 0), New StreamReader(stream).ReadToEnd())
        End Sub

        Public Function FindAll(text As String, options As SearchOptions) As DocumentRange()
            If text = "" Then Return New DocumentRange() {}
            Dim pattern = Regex.Escape(text)
            If (options And SearchOptions.WholeWord) <> 0 Then pattern = "\b" & pattern & "\b"
            Return Regex.Matches(_box.Text, pattern, If((options And SearchOptions.CaseSensitive) <> 0, RegexOptions.None, RegexOptions.IgnoreCase)).Cast(Of Match)().Select(Function(m) New DocumentRange(m.Index, m.Length)).ToArray()
        End Function

        Public Function ReplaceAll(text As String, replaceWith As String, options As SearchOptions) As Integer
            Dim ranges = FindAll(text, options)
            For i = ranges.Length - 1 To 0 Step -1
                Replace(ranges(i), replaceWith)
            Next
            Return ranges.Length
        End Function

        Public Function BeginUpdateCharacters(range As DocumentRange) As CharacterProperties
            Return New CharacterProperties(range)
        End Function

        Public Sub EndUpdateCharacters(properties As CharacterProperties)
            _box.Select(properties.Range.Start.ToInt(), properties.Range.Length)
            If properties.ForeColor.HasValue Then _box.SelectionColor = properties.ForeColor.Value
        End Sub

        Public Sub Protect(password As String)
            _box.ReadOnly = True
        End Sub

        Public Sub Unprotect()
            _box.ReadOnly = False
        End Sub
    End Class
End Namespace
