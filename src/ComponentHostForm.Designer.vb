Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private _components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso (_components IsNot Nothing) Then
                _components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch e As Exception
            ErrorReporter.HandleFormError(e, Me, disposing)
            Throw
        End Try
    End Sub

End Class
