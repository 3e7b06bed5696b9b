' The program's own helpers of the report upload (SelroTor.Utility): the binding, a date format and the batch settings.
Imports System.Runtime.CompilerServices
Imports System.ServiceModel

Namespace Global.SelroTor
    Public Module Utility
        Public Enum eYapDenRaporTuru
            benzersizkullanici
        End Enum

        Public Function servisAyar() As BasicHttpBinding
            Return New BasicHttpBinding()
        End Function

        <Extension()>
        Public Function Tarihyazdir(value As Date, pattern As String) As String
            Return value.ToString(pattern)
        End Function

        Public NotInheritable Class Utilities
            Public Const YPDS As Integer = 1
        End Class
    End Module
End Namespace
