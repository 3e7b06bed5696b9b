Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data

Partial Public NotInheritable Class PersonnelEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New(id As Integer, Optional dirty As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _selectedId = id
        _isDirty = dirty

        Dim dtb As DataTable = AppStartup.QueryTable(NickelHolder.Call(StringTable.GetString2(403828), InstanceHolder02.Call(id)), CType(EmbeddedData.ReadInt32(100380), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(100384))
        Dim z As Boolean = PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dtb)) = EmbeddedData.ReadInt32(100388)
        If z Then
            CameraHost.Invoke(RecordPanel, dtb)
            _photoPath = DefaultHolder55.Call(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100392)), StringTable.GetString2(18382)))
            _searchText = DefaultHolder55.Call(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100396)), StringTable.GetString2(19811)))
            z = PhotoHolder073.Call(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100400)), StringTable.GetString2(400568)))
            If z Then _isDirty = CBool(EmbeddedData.ReadInt32(100404))
        End If

        z = If(_isDirty, 1, 0) = EmbeddedData.ReadInt32(100408)
        If z Then
            Dim sjQuery2 As String = StringTable.GetString2(404010)
            Dim pvQuery2 As String = StringTable.GetString2(404037)

            Dim dtb2 As DataTable = AppStartup.QueryTable(TextFormatter.Call(StringTable.GetString2(404062), sjQuery2, StringTable.GetString2(404133)), CType(EmbeddedData.ReadInt32(100412), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(100416))
            InstanceHolder453.Invoke(LookUpEdit1, dtb2)

            Dim otherDepts As String
            z = If(SharedHolder048.Call(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100420)), StringTable.GetString2(399550))), "", CBool(EmbeddedData.ReadInt32(100424))) = EmbeddedData.ReadInt32(100428), 1, 0) = EmbeddedData.ReadInt32(100432)
            If z Then
                otherDepts = TextFormatter.Call(StringTable.GetString2(401186), CStr(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100436)), StringTable.GetString2(399550)))).Replace("'", "''"), StringTable.GetString2(401334))
            Else
                otherDepts = TextFormatter.Call(StringTable.GetString2(404172), pvQuery2, StringTable.GetString2(404273))
            End If
            Dim dtb3 As DataTable = AppStartup.QueryTable(otherDepts, CType(EmbeddedData.ReadInt32(100440), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(100444))
            InstanceHolder453.Invoke(LookUpEdit2, dtb3)

            TargetHost.Invoke(LookUpEdit2, StringTable.GetString2(263374))
            ColumnFormatSetter.Invoke(LookUpEdit2, StringTable.GetString2(263325))
            z = SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100448)), StringTable.GetString2(85717)) Is DBNull.Value
            If z Then
                TypeHolder134.Invoke(CheckEdit1, CBool(EmbeddedData.ReadInt32(100452)))
            Else
                TypeHolder134.Invoke(CheckEdit1, CBool(EmbeddedData.ReadInt32(100456)))
            End If

            z = SharedHolder048.Call(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100460)), StringTable.GetString2(404310))), "", CBool(EmbeddedData.ReadInt32(100464))) = EmbeddedData.ReadInt32(100468)
            If z Then
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit01), CBool(EmbeddedData.ReadInt32(100472)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit02), CBool(EmbeddedData.ReadInt32(100476)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit03), CBool(EmbeddedData.ReadInt32(100480)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit04), CBool(EmbeddedData.ReadInt32(100484)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit05), CBool(EmbeddedData.ReadInt32(100488)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit06), CBool(EmbeddedData.ReadInt32(100492)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit07), CBool(EmbeddedData.ReadInt32(100496)))
                JobHost.Invoke(Edit15, CBool(EmbeddedData.ReadInt32(100500)))
                JobHost.Invoke(Edit16, CBool(EmbeddedData.ReadInt32(100504)))
            Else
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit01), CBool(EmbeddedData.ReadInt32(100508)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit02), CBool(EmbeddedData.ReadInt32(100512)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit03), CBool(EmbeddedData.ReadInt32(100516)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit04), CBool(EmbeddedData.ReadInt32(100520)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit05), CBool(EmbeddedData.ReadInt32(100524)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit06), CBool(EmbeddedData.ReadInt32(100528)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit07), CBool(EmbeddedData.ReadInt32(100532)))
                FlagSetter.Invoke(SharedHolder014.Invoke(Edit08), CBool(EmbeddedData.ReadInt32(100536)))
            End If

            SlotHolder008.Invoke(Me, PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100540)), StringTable.GetString2(19811))))

            z = If(SharedHolder048.Call(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100544)), StringTable.GetString2(18382))), "", CBool(EmbeddedData.ReadInt32(100548))) = EmbeddedData.ReadInt32(100552), 1, 0) = EmbeddedData.ReadInt32(100556)
            If z Then
                Dim dtbDetail As DataTable = AppStartup.QueryTable(TextFormatter.Call(StringTable.GetString2(404331), CStr(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100560)), StringTable.GetString2(18382)))).Replace("'", "''"), StringTable.GetString2(35428)), CType(EmbeddedData.ReadInt32(100564), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(100568))
                InstanceHolder013.Invoke(GridControl1, dtbDetail)
                AccessChecker.SetupGridView(GridView1, CBool(EmbeddedData.ReadInt32(100572)), CBool(EmbeddedData.ReadInt32(100576)), CBool(EmbeddedData.ReadInt32(100580)), CBool(EmbeddedData.ReadInt32(100584)), CBool(EmbeddedData.ReadInt32(100588)), StringTable.GetString2(400620), CType(EmbeddedData.ReadInt32(100592), ScrollVisibility))
                Dim columnAdded As Boolean = AccessChecker.AddColumn(GridView1, StringTable.GetString2(404887), "", CBool(EmbeddedData.ReadInt32(100596)), CBool(EmbeddedData.ReadInt32(100600)), CType(EmbeddedData.ReadInt32(100604), DevExpress.Data.SummaryItemType), CType(EmbeddedData.ReadInt32(100608), UnboundColumnType), CBool(EmbeddedData.ReadInt32(100612)), CBool(EmbeddedData.ReadInt32(100616)), CType(EmbeddedData.ReadInt32(100620), DevExpress.Utils.FormatType), "", CBool(EmbeddedData.ReadInt32(100624)), "")
                AccessChecker.AddColumn(GridView1, StringTable.GetString2(16747), "", CBool(EmbeddedData.ReadInt32(100628)), CBool(EmbeddedData.ReadInt32(100632)), CType(EmbeddedData.ReadInt32(100636), DevExpress.Data.SummaryItemType), CType(EmbeddedData.ReadInt32(100640), UnboundColumnType), CBool(EmbeddedData.ReadInt32(100644)), CBool(EmbeddedData.ReadInt32(100648)), CType(EmbeddedData.ReadInt32(100652), DevExpress.Utils.FormatType), "", CBool(EmbeddedData.ReadInt32(100656)), StringTable.GetString2(404908))

                z = If(SharedHolder048.Call(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100660)), StringTable.GetString2(100811))), "", CBool(EmbeddedData.ReadInt32(100664))) = EmbeddedData.ReadInt32(100668), 1, 0) = EmbeddedData.ReadInt32(100672)
                If z Then ProtectedHolder14.Invoke(SharedHolder014.Invoke(Edit08), MessageShower.BuildText(DefaultHolder55.Call(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtb), EmbeddedData.ReadInt32(100676)), StringTable.GetString2(100811))), StringTable.GetString2(401942)))
            End If

        Else
            z = _selectedId > EmbeddedData.ReadInt32(100680)
            If z Then ProtectedHolder125.SetVisible(CloseButton, DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(100684), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(100688), DocumentFormatEnum.IconKind)))

            Dim sjQuery3 As String = StringTable.GetString2(404935)
            Dim dtb4 As DataTable = AppStartup.QueryTable(sjQuery3, CType(EmbeddedData.ReadInt32(100692), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(100696))
            InstanceHolder453.Invoke(LookUpEdit2, dtb4)
            TargetHost.Invoke(LookUpEdit2, StringTable.GetString2(263374))
            ColumnFormatSetter.Invoke(LookUpEdit2, StringTable.GetString2(263325))

            Dim dtb5 As DataTable = AppStartup.QueryTable(StringTable.GetString2(405058), CType(EmbeddedData.ReadInt32(100700), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(100704))
            InstanceHolder453.Invoke(LookUpEdit1, dtb5)

            RulerScales.Invoke(Edit03, CBool(EmbeddedData.ReadInt32(100708)))
            RulerScales.Invoke(Edit04, CBool(EmbeddedData.ReadInt32(100712)))
            RulerScales.Invoke(Edit07, CBool(EmbeddedData.ReadInt32(100716)))
            RulerScales.Invoke(Edit08, CBool(EmbeddedData.ReadInt32(100720)))
            JobHost.Invoke(Edit15, CBool(EmbeddedData.ReadInt32(100724)))
            JobHost.Invoke(Edit16, CBool(EmbeddedData.ReadInt32(100728)))

            SlotHolder013.Invoke(CheckEdit1, CBool(EmbeddedData.ReadInt32(100732)))
            SlotHolder013.Invoke(CheckEdit2, CBool(EmbeddedData.ReadInt32(100736)))

            FlagSetter.Invoke(SharedHolder014.Invoke(Edit09), CBool(EmbeddedData.ReadInt32(100740)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit10), CBool(EmbeddedData.ReadInt32(100744)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit05), CBool(EmbeddedData.ReadInt32(100748)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit06), CBool(EmbeddedData.ReadInt32(100752)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit11), CBool(EmbeddedData.ReadInt32(100756)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit01), CBool(EmbeddedData.ReadInt32(100760)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit12), CBool(EmbeddedData.ReadInt32(100764)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit13), CBool(EmbeddedData.ReadInt32(100768)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit14), CBool(EmbeddedData.ReadInt32(100772)))
            FlagSetter.Invoke(SharedHolder014.Invoke(Edit02), CBool(EmbeddedData.ReadInt32(100776)))
        End If
    End Sub

End Class
