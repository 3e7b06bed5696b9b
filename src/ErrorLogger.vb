' Records the values in scope when an exception passes a handler (see ExceptionReporter).
Public NotInheritable Class ErrorLogger
    Public Shared Sub ErrorLog(ex As Exception, ParamArray values As Object())
        ExceptionReporter.Attach(ex, values)
    End Sub
End Class
