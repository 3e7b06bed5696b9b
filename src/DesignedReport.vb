<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DesignedReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private _components As System.ComponentModel.IContainer

    Public Sub New(value As Int32)
        MyBase.New()
        InitializeComponent()
        ' Fill needs the adapter and data set that InitializeComponent creates, so it must come
        ' after that call. Rows are loaded here, before the report is shown, and any database
        ' error is thrown from this constructor.
        Dim rowCount = ViewPhotoTableAdapter1.Fill(Me.DataSetFoto1.ViewYdsDataFoto)
    End Sub

    ''' <summary>
    ''' With Just My Code enabled, the debugger steps over this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            ' Components are disposed only on an explicit Dispose call, never from the finalizer.
            ' _components can be Nothing, so it is checked first.
            If disposing AndAlso (Not _components Is Nothing) Then
                _components.Dispose()
            End If
            ' The base report is released after the components it owns.
            MyBase.Dispose(disposing)
        Catch ex As Exception
            ' A bare Throw rethrows the same exception and keeps its original stack trace.
            Throw
        End Try

    End Sub

End Class
