' Stands in for DevExpress: DevExpress.XtraRichEdit.RichEditControl, a RichTextBox whose documents are kept as RTF (or plain text) files.
Imports System.IO
Namespace DevExpress.XtraRichEdit
    Public Enum DocumentFormat
        Undefined
        PlainText
        Rtf
        Doc
        OpenXml
    End Enum

    Public Class RichEditControl
        Inherits RichTextBox

        Public Sub New()
            Document = New API.Native.Document(Me)
        End Sub

        Public ReadOnly Property Document As API.Native.Document

        Public Sub LoadDocument(stream As Stream, format As DocumentFormat)
            Clear()
            Document.AppendDocumentContent(stream, format)
            Modified = False
        End Sub

        Public Sub SaveDocument(stream As Stream, format As DocumentFormat)
            Dim bytes = System.Text.Encoding.UTF8.GetBytes(Rtf)
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            File.WriteAllText(fileName, Rtf)
        End Sub
    End Class
End Namespace
