' Second name of the exception reporter (ExceptionReporter), with the handler names only this one is called by.
Public Class ErrorReporter
    Inherits ExceptionReporter

    Public Shared Sub HandleDataError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleEventError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleImageLoadError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleMethodError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandlePopupError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleReportError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportClickError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportFormResultError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportPageError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportRowError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportScriptError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportWithLocals(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub
End Class
