' Records the values in scope on the exception when it passes a handler (the caller rethrows it), and reports unhandled ones.
Public Class ExceptionReporter

    Public Shared Sub Attach(ex As Exception, values As Object())
        If ex Is Nothing OrElse values Is Nothing Then Return
        For Each value As Object In values
            ex.Data("Value" & ex.Data.Count) = Convert.ToString(value)
        Next
    End Sub

    Public Shared Sub AddProperty(ex As Exception, name As String, value As Object)
        If ex IsNot Nothing Then ex.Data(name) = Convert.ToString(value)
    End Sub

    Public Shared Sub Report(ex As Exception)
        Dim lines As New List(Of String)
        For Each key As Object In ex.Data.Keys
            lines.Add(Convert.ToString(key) & " = " & Convert.ToString(ex.Data(key)))
        Next
        CommandKind.WriteLog(ex.Message, String.Join(Environment.NewLine, lines), , , , ex)
        MsgBox(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
    End Sub

    Public Shared Sub Report(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ShowException(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
        MsgBox(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
    End Sub

    Public Shared Sub HandleDialogError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleErr(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleFormError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleItemClickError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub HandleSummaryError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub LogClosingException(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub LogException(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub LogExceptionWithState(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub LogHandlerException(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportAddEntryError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportEvent(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportException(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportException3(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportException4(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportException5(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportException7(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportExportError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportFailure(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportGridError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportSingleStepError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportState(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportStepActionError(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportWithArray(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportWithState(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub

    Public Shared Sub ReportWithValues(ex As Exception, ParamArray values As Object())
        Attach(ex, values)
    End Sub
End Class
