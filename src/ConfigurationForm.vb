Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class ConfigurationForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private _components As System.ComponentModel.IContainer

    Friend WithEvents grpButtons As GroupControl
    Friend WithEvents btnPrint As SimpleButton
    Friend WithEvents btnCancel As SimpleButton
    Friend WithEvents btnOk As SimpleButton
    Friend WithEvents dockManagerMain As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents grpDetails As GroupControl
    Friend WithEvents lookupAccount As SearchLookUpEdit
    Friend WithEvents lookupAccountView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirstName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents memoDescription As MemoEdit
    Friend WithEvents dtpDate As DateEdit
    Friend WithEvents lblDate As LabelControl
    Friend WithEvents lblJournal As LabelControl
    Friend WithEvents lblUsdRate As LabelControl
    Friend WithEvents txtUsdRate As TextEdit
    Friend WithEvents lblEurRate As LabelControl
    Friend WithEvents txtEurRate As TextEdit
    Friend WithEvents lblRefType As LabelControl
    Friend WithEvents cmbOperation As ComboBoxEdit
    Friend WithEvents lblOperation As LabelControl
    Friend WithEvents lblRate2 As LabelControl
    Friend WithEvents btnEditJournal As ButtonEdit
    Friend WithEvents lblAccount As LabelControl
    Friend WithEvents chkManualReference As CheckEdit
    Friend WithEvents btnReference As SimpleButton
    Friend WithEvents OptionEdit As XtraOpenFileDialog
    Friend WithEvents cmbType As ComboBoxEdit
    Friend WithEvents btnOperation As SimpleButton

    Dim _initialLimit As Integer
    Dim _initialMode As Integer
    Dim _option As Integer

    Friend ReadOnly Property Rtf As ButtonEdit
        Get
            Return btnEditJournal
        End Get
    End Property

    Public Sub New(ByVal e As Integer, Optional o As Integer = 0)

        ' Bu çağrı tasarımcı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra başlangıç bildirimlerinizi ekleyin.
        _initialLimit = e
        _option = o
        ' The delete button's initial state comes from the user's permission check.
        ProtectedHolder125.SetAllowClose(btnPrint, ExportContext.IsAllowed(EmbeddedData.ReadInt32(79452), EmbeddedData.ReadInt32(79456)))
        SlotHolder072.Invoke(chkManualReference, BrambleHolder.Invoke(btnOk))
        Orbit.Invoke(dtpDate, Atoll.Run(ThistleHolder.Run()))
        Dim table As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(366884), EmbeddedData.ReadInt32(79460), "", EmbeddedData.ReadInt32(79464))
        ' Walks every row of the queried table. The bounds and step come from stored values, so
        ' the combo fill depends on them rather than on the row count alone.
        For index As Integer = EmbeddedData.ReadInt32(79468) To PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) - EmbeddedData.ReadInt32(79472) Step EmbeddedData.ReadInt32(79480)
            ' Each row adds one column value to the authority combo's item list. An empty table
            ' leaves the list empty.
            ListPopulator.Invoke(PhotoHolder015.Invoke(Gorse.Invoke(cmbType)), ValueConverter.Run(PrintSettings.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), index), EmbeddedData.ReadInt32(79476))))
        Next
        If _initialLimit < EmbeddedData.ReadInt32(79484) Then ProtectedHolder125.SetAllowClose(btnPrint, EmbeddedData.ReadInt32(79488) <> 0)
        ' The save button's state is set from its own permission check, independent of the delete
        ' button.
        ProtectedHolder125.SetAllowClose(btnOk, ExportContext.IsAllowed(EmbeddedData.ReadInt32(79492), EmbeddedData.ReadInt32(79496)))
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            Dim disposeComponents As Integer
            If disposing AndAlso _components IsNot Nothing Then
                disposeComponents = EmbeddedData.ReadInt32(77936)
            Else
                disposeComponents = EmbeddedData.ReadInt32(77932)
            End If
            ' Only the low byte of the flag decides whether the component container is disposed.
            If (disposeComponents And &HFF) <> 0 Then TypeHolder16.Invoke(_components)
            MyBase.Dispose(disposing)
        Catch ex As Exception
            ErrorReporter.HandleFormError(ex, Me, disposing)
            ' Rethrows after reporting so the caller still sees the disposal failure.
            Throw
        End Try
    End Sub
End Class
