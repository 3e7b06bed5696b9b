<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class AccountMovementForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Assigned in the constructor before LoadRecords runs.
    ''' </summary>
    Private _recordsTable As DataTable

    Public Sub New()
        ' Bu çağrı, Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()
        ' The interval kind and amount are both read from embedded data, so the start date is an
        ' offset from the current moment and keeps its time of day. DateAdd ignores any fractional
        ' amount unless the interval is hours, minutes or seconds, and a negative amount yields an
        ' earlier date.
        DateFilterEdit.EditValue = DateAdd(CType(EmbeddedData.ReadInt32(68300), DateInterval), EmbeddedData.ReadDouble(68304), Date.Now)
        ' Date.Now keeps the current time of day, so the end date is not midnight.
        DateTimeFilterEdit.EditValue = Date.Now

        _recordsTable = New DataTable
        _recordsTable = PageScraper.cariTablo(String.Empty)
        ' Called last, once both date editors and the records table already hold their values.
        LoadRecords()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose. On the finalizer path other
        ' managed objects may already be gone.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base form must always be disposed, whichever branch ran above.
        MyBase.Dispose(disposing)
    End Sub
End Class
