' Constructs a data-entry form for a given record and optional column. It builds the designer
' controls, stores the record id and column index, and configures a grid lookup and two search
' lookups. A comparison of the record id with a value read from embedded data then picks one of
' two branches, which set bar-item and dock-panel visibility, mostly from ExportContext.IsAllowed
' checks. It calls LoadData only after all of this is set. Dispose releases the component
' container on explicit disposal, reports any failure to ErrorReporter and rethrows it.
Partial Public NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Field initializers run before the constructor body, so this value is already read when New
    ''' starts.
    ''' </summary>
    Private _layoutLimit As Integer = EmbeddedData.ReadInt32(86004)

    ''' <summary>
    ''' A columnIndex of -1 is the default when the caller passes no column.
    ''' </summary>
    Public Sub New(recordId As Integer, Optional columnIndex As Integer = -1)
        InitializeComponent()
        ' Stored before use because the conditional setup below passes _columnIndex, not the
        ' parameter.
        _columnIndex = columnIndex
        TypeHolder132.Apply(editorPanel, ThistleHolder.Run())
        _currentRecordId = recordId
        Dim gridSettings As Object = PageScraper.ApplyGridSettings(recordLookUpEdit, columnIndex)
        Dim firstLookUp As Object = PageScraper.ConfigureLookUpEdit(firstSearchLookUpEdit, CType(EmbeddedData.ReadInt32(86008), SiteNoteSync.Severity))
        Dim secondLookUp As Object = PageScraper.ConfigureLookUpEdit(secondSearchLookUpEdit, CType(EmbeddedData.ReadInt32(86012), SiteNoteSync.Severity))
        If columnIndex > EmbeddedData.ReadInt32(86016) Then
            TypeHolder56.Apply(recordLookUpEdit, _columnIndex)
            SharedInstanceHolder125.Apply(recordLookUpEdit, EmbeddedData.ReadInt32(86020) <> 0)
        End If
        ' Two mutually exclusive setups follow, and each shows or hides a different set of items.
        If _currentRecordId < EmbeddedData.ReadInt32(86024) Then
            ProtectedHolder125.SetVisible(barItem1, EmbeddedData.ReadInt32(86028) <> 0)
            ProtectedHolder125.SetVisible(barItem2, EmbeddedData.ReadInt32(86032) <> 0)
            ProtectedHolder125.SetVisible(barItem3, EmbeddedData.ReadInt32(86036) <> 0)

            SharedHolder057.Apply(dockPanel1, CType(EmbeddedData.ReadInt32(86040), DevExpress.XtraBars.Docking.DockVisibility))
            SharedHolder057.Apply(dockPanel2, CType(EmbeddedData.ReadInt32(86044), DevExpress.XtraBars.Docking.DockVisibility))
            SharedHolder057.Apply(dockPanel3, CType(EmbeddedData.ReadInt32(86048), DevExpress.XtraBars.Docking.DockVisibility))

            ProtectedHolder125.SetVisible(barItem4, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(86052), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(86056), ExportContext.IconKind)))
        Else
            ProtectedHolder125.SetVisible(barItem4, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(86060), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(86064), ExportContext.IconKind)))
            ProtectedHolder125.SetVisible(barItem2, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(86068), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(86072), ExportContext.IconKind)))
            ' The permission result becomes 1 or 0 and is compared with an embedded value, so if
            ' access is allowed and that value is 1, True is passed.
            PhotoHolder034.Apply(SlotHolder054.Apply(detailControl), If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(86076), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(86080), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(86084))

            Dim viewSetup As Object = PageScraper.SetupView(viewControl, EmbeddedData.ReadInt32(86088) <> 0)

            ' The permission result and two candidate visibilities go to SharedHolder051.Map, and
            ' the converted result is cast back to DockVisibility.
            SharedHolder057.Apply(dockPanel2, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(86092), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(86096), ExportContext.IconKind)), CType(EmbeddedData.ReadInt32(86100), DevExpress.XtraBars.Docking.DockVisibility), CType(EmbeddedData.ReadInt32(86104), DevExpress.XtraBars.Docking.DockVisibility))), DevExpress.XtraBars.Docking.DockVisibility))

            GridColumnBinder.Apply(SharedHolder86.Apply(columnControl), ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(86108), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(86112), ExportContext.IconKind)))
        End If
        ' These two enable checks run in both branches.
        ControlEnabler.Apply(barItem5, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(86116), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(86120), ExportContext.IconKind)))
        ControlEnabler.Apply(barItem1, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(86124), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(86128), ExportContext.IconKind)))
        ' Runs last so loading sees the fully configured controls.
        LoadData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on explicit disposal, not from the finalizer
            ' path.
            If disposing AndAlso (_components IsNot Nothing) Then
                TypeHolder16.Apply(_components)
            End If
            MyBase.Dispose(disposing)
        Catch exception As Exception
            ErrorReporter.HandleFormError(exception, Me, disposing)
            ' A bare Throw keeps the original stack trace, so callers still see the failure after
            ' it is reported.
            Throw
        End Try
    End Sub
End Class
