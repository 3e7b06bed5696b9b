' Keeps the owner id given at construction, sets CloseItem's visibility from an ExportContext
' permission check, and disposes its components before the base form, reporting and then
' rethrowing any disposal error.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class MainForm4
    Inherits XtraForm

    Private _limit As Integer = EmbeddedData.ReadInt32(66232)


    Sub New(ownerId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ownerId = ownerId

        ' This runs after InitializeComponent, so CloseItem already exists when its visibility is
        ' set.
        Call ProtectedHolder125.SetVisible(CloseItem, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(66236), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(66240), ExportContext.IconKind)))

    End Sub

#Region "myCode"

    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If CByte(If(disposing AndAlso _components IsNot Nothing, EmbeddedData.ReadInt32(59824), EmbeddedData.ReadInt32(59820))) <> 0 Then
                Call _components.Dispose()
            End If
            Call MyBase.Dispose(disposing)
        Catch ex As Exception
            Call ErrorReporter.HandleFormError(ex, Me, disposing)
            ' After the error is reported, it is rethrown so the caller still sees the disposal
            ' failure.
            Throw
        End Try
    End Sub
#End Region

End Class
