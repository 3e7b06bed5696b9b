' Stand-in for DURU_Helper.Module_BasitIslemler: formatting a number held as text.
Imports System.Runtime.CompilerServices

Namespace DURU_Helper
    Public Module Module_BasitIslemler
        <Extension()>
        Public Function Bicimlendir(value As String, pattern As String, fallback As String) As String
            Dim number As Double
            If Double.TryParse(value, number) Then Return number.ToString(pattern)
            Return fallback
        End Function
    End Module
End Namespace
