' Builds a fixed table of fourteen item rows, each with five Boolean flag columns, and hands it to
' the grid. It then reads one stored record for the given id and spreads it over the check boxes,
' the text boxes and the grid flags. Record columns are matched by name. A column named after a
' grid item holds a code that switches one or two flag cells in that item's row. Only when the
' lookup returns the expected row count is a second query, keyed by the same id, loaded into
' SourceEdit1. The results of ExportContext.IsAllowed are applied to both action buttons and
' GridView1 last, whether or not a record was found.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.OleDb
Imports DevExpress.BonusSkins
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.Export.Xl
Imports DevExpress.Export

Partial Public NotInheritable Class ActiveItemsForm
    Inherits XtraForm

    ''' <summary>
    ''' Builds the fixed item table, binds it to the grid, then applies the stored record whose id
    ''' is roleId. The value of roleId is also kept as _currentRoleId and defaults to 0.
    ''' </summary>
    Public Sub New(Optional roleId As Integer = 0)

        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra başlatma kodunuzu ekleyin.
        _currentRoleId = roleId

        ' d first holds the record table and is later reassigned to the second query's result, so
        ' the record is no longer reachable after that reassignment.
        Dim d As DataTable
        Dim degerler As New DataTable
        ' The columns are an integer, two strings and five Booleans. The name given to C1 is the
        ' key later passed to LocateByValue, and the Boolean column names are the targets of
        ' SetRowCellValue, so each of these strings must stay identical in both places.
        Dim C0 As DataColumn = degerler.Columns.Add(StringTable.GetString2(20649), GetType(Integer))
        Dim C1 As DataColumn = degerler.Columns.Add(StringTable.GetString2(489164), GetType(String))
        Dim C2 As DataColumn = degerler.Columns.Add(StringTable.GetString2(489183), GetType(String))
        Dim C3 As DataColumn = degerler.Columns.Add(StringTable.GetString2(489211), GetType(Boolean))
        Dim C4 As DataColumn = degerler.Columns.Add(StringTable.GetString2(489222), GetType(Boolean))
        Dim C5 As DataColumn = degerler.Columns.Add(StringTable.GetString2(489256), GetType(Boolean))
        Dim C6 As DataColumn = degerler.Columns.Add(StringTable.GetString2(26003), GetType(Boolean))
        Dim C7 As DataColumn = degerler.Columns.Add(StringTable.GetString2(489277), GetType(Boolean))
        ' SatirNo holds the grid row handle found for the current record column and is overwritten
        ' on each matching column.
        Dim SatirNo As Integer
        ' Each row takes an integer, an item name that also serves as a record column name, a
        ' second string, and five integers read from embedded data for the five Boolean columns.
        ' These are the starting flag values that the record may later switch.
        degerler.Rows.Add(EmbeddedData.ReadInt32(142068), StringTable.GetString2(200727), StringTable.GetString2(491900), EmbeddedData.ReadInt32(142084), EmbeddedData.ReadInt32(142092), EmbeddedData.ReadInt32(142100), EmbeddedData.ReadInt32(142108), EmbeddedData.ReadInt32(142116))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142128), StringTable.GetString2(200694), StringTable.GetString2(491923), EmbeddedData.ReadInt32(142144), EmbeddedData.ReadInt32(142152), EmbeddedData.ReadInt32(142160), EmbeddedData.ReadInt32(142168), EmbeddedData.ReadInt32(142176))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142188), StringTable.GetString2(200765), StringTable.GetString2(491958), EmbeddedData.ReadInt32(142204), EmbeddedData.ReadInt32(142212), EmbeddedData.ReadInt32(142220), EmbeddedData.ReadInt32(142228), EmbeddedData.ReadInt32(142236))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142248), StringTable.GetString2(200748), StringTable.GetString2(492009), EmbeddedData.ReadInt32(142264), EmbeddedData.ReadInt32(142272), EmbeddedData.ReadInt32(142280), EmbeddedData.ReadInt32(142288), EmbeddedData.ReadInt32(142296))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142308), StringTable.GetString2(131827), StringTable.GetString2(492062), EmbeddedData.ReadInt32(142324), EmbeddedData.ReadInt32(142332), EmbeddedData.ReadInt32(142340), EmbeddedData.ReadInt32(142348), EmbeddedData.ReadInt32(142356))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142368), StringTable.GetString2(131838), StringTable.GetString2(492105), EmbeddedData.ReadInt32(142384), EmbeddedData.ReadInt32(142392), EmbeddedData.ReadInt32(142400), EmbeddedData.ReadInt32(142408), EmbeddedData.ReadInt32(142416))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142428), StringTable.GetString2(131672), StringTable.GetString2(492152), EmbeddedData.ReadInt32(142444), EmbeddedData.ReadInt32(142452), EmbeddedData.ReadInt32(142460), EmbeddedData.ReadInt32(142468), EmbeddedData.ReadInt32(142476))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142488), StringTable.GetString2(132018), StringTable.GetString2(492201), EmbeddedData.ReadInt32(142504), EmbeddedData.ReadInt32(142512), EmbeddedData.ReadInt32(142520), EmbeddedData.ReadInt32(142528), EmbeddedData.ReadInt32(142536))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142548), StringTable.GetString2(130095), StringTable.GetString2(492254), EmbeddedData.ReadInt32(142564), EmbeddedData.ReadInt32(142572), EmbeddedData.ReadInt32(142580), EmbeddedData.ReadInt32(142588), EmbeddedData.ReadInt32(142596))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142608), StringTable.GetString2(131812), StringTable.GetString2(492313), EmbeddedData.ReadInt32(142624), EmbeddedData.ReadInt32(142632), EmbeddedData.ReadInt32(142640), EmbeddedData.ReadInt32(142648), EmbeddedData.ReadInt32(142656))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142668), StringTable.GetString2(131790), StringTable.GetString2(492350), EmbeddedData.ReadInt32(142684), EmbeddedData.ReadInt32(142692), EmbeddedData.ReadInt32(142700), EmbeddedData.ReadInt32(142708), EmbeddedData.ReadInt32(142716))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142728), StringTable.GetString2(200800), StringTable.GetString2(492401), EmbeddedData.ReadInt32(142744), EmbeddedData.ReadInt32(142752), EmbeddedData.ReadInt32(142760), EmbeddedData.ReadInt32(142768), EmbeddedData.ReadInt32(142776))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142788), StringTable.GetString2(200780), StringTable.GetString2(492430), EmbeddedData.ReadInt32(142804), EmbeddedData.ReadInt32(142812), EmbeddedData.ReadInt32(142820), EmbeddedData.ReadInt32(142828), EmbeddedData.ReadInt32(142836))
        degerler.Rows.Add(EmbeddedData.ReadInt32(142848), StringTable.GetString2(200789), StringTable.GetString2(492467), EmbeddedData.ReadInt32(142864), EmbeddedData.ReadInt32(142872), EmbeddedData.ReadInt32(142880), EmbeddedData.ReadInt32(142888), EmbeddedData.ReadInt32(142896))
        ' The table reaches the grid before the query runs, so the LocateByValue lookups further
        ' down search rows that already exist.
        InstanceHolder013.Invoke(GridControl1, degerler)

        ' The id is appended directly to the query text, and d receives the resulting table.
        d = AppStartup.QueryTable(StringTable.GetString2(492520) & roleId, CType(EmbeddedData.ReadInt32(142900), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(142904))
        ' The record is applied only when the row count equals the embedded expected count.
        ' Otherwise every control and grid flag keeps its initial value, and SourceEdit1 receives
        ' no data.
        If d.Rows.Count = EmbeddedData.ReadInt32(142908) Then
            Dim DevKategori As String
            Dim Deger As String
            ' Each record column is handled by its name, so column order in the result does not
            ' matter. A name listed as a grid item below is looked up in the grid.
            For Each k As DataColumn In d.Columns
                DevKategori = k.ColumnName
                If DevKategori = StringTable.GetString2(21693) Then
                    ' CBool converts the cell value itself here. A DBNull cell makes CBool throw
                    ' an InvalidCastException, which escapes the constructor.
                    SlotHolder028.Invoke(CheckEdit1, CBool(d.Rows(EmbeddedData.ReadInt32(142920)).Item(k)))
                    ' The check box state becomes 1 or 0 and is compared with an embedded integer,
                    ' so CheckEdit1 is visible for only one of its two states.
                    ProtectedHolder125.SetVisible(CheckEdit1, If(SharedHolder97.Invoke(CheckEdit1), 1, 0) = EmbeddedData.ReadInt32(142924))
                ElseIf DevKategori = StringTable.GetString2(27514) Then
                    ' The same cell text is passed to TextEdit1 through two different calls.
                    Orbit.Invoke(TextEdit1, d.Rows(EmbeddedData.ReadInt32(142936)).Item(k).ToString)
                    InstanceHolder862.Invoke(TextEdit1, d.Rows(EmbeddedData.ReadInt32(142940)).Item(k).ToString)
                ElseIf DevKategori = StringTable.GetString2(200677) Then
                    ' Unlike the CheckEdit1 branch, this one converts the value through its string
                    ' form, so CBool accepts text such as "True" or a numeric string. An empty
                    ' string still throws.
                    SlotHolder028.Invoke(CheckEdit2, CBool(d.Rows(EmbeddedData.ReadInt32(142952)).Item(k).ToString))
                ElseIf DevKategori = StringTable.GetString2(200817) Then
                    SlotHolder028.Invoke(CheckEdit3, CBool(d.Rows(EmbeddedData.ReadInt32(142964)).Item(k).ToString))
                ElseIf DevKategori = StringTable.GetString2(200846) Then
                    SlotHolder028.Invoke(CheckEdit4, CBool(d.Rows(EmbeddedData.ReadInt32(142976)).Item(k).ToString))
                ElseIf DevKategori = StringTable.GetString2(20632) Then
                    Orbit.Invoke(TextEdit2, d.Rows(EmbeddedData.ReadInt32(142988)).Item(k).ToString)
                ElseIf DevKategori = StringTable.GetString2(200748) OrElse DevKategori = StringTable.GetString2(200765) Then
                ElseIf DevKategori = StringTable.GetString2(131672) OrElse
                       DevKategori = StringTable.GetString2(131790) OrElse
                       DevKategori = StringTable.GetString2(200780) OrElse
                       DevKategori = StringTable.GetString2(200789) OrElse
                       DevKategori = StringTable.GetString2(130095) OrElse
                       DevKategori = StringTable.GetString2(131812) OrElse
                       DevKategori = StringTable.GetString2(132018) OrElse
                       DevKategori = StringTable.GetString2(131827) OrElse
                       DevKategori = StringTable.GetString2(131838) OrElse
                       DevKategori = StringTable.GetString2(200800) OrElse
                       DevKategori = StringTable.GetString2(200727) OrElse
                       DevKategori = StringTable.GetString2(200694) Then
                    ' LocateByValue searches the C1 name column for the record column's name and
                    ' returns the handle of the row that carries it.
                    SatirNo = GridView1.LocateByValue(StringTable.GetString2(489164), k.ColumnName)
                    ' The cell holds a code string. Each code below switches one or two Boolean
                    ' cells of the found row, and a code that matches none leaves the row
                    ' unchanged.
                    Deger = d.Rows(EmbeddedData.ReadInt32(143116)).Item(k).ToString
                    If Deger = StringTable.GetString2(492591) Then
                        ' Each assigned Boolean comes from an embedded integer compared with zero,
                        ' not from the record itself.
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(489277), EmbeddedData.ReadInt32(143128) <> 0)
                    ElseIf Deger = StringTable.GetString2(277975) Then
                        ' This code sets two flags, the C6 and C5 columns. The next code sets C4
                        ' and C5, and the one after that sets only C5, so several codes share the
                        ' C5 flag.
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(26003), EmbeddedData.ReadInt32(143140) <> 0)
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(489256), EmbeddedData.ReadInt32(143144) <> 0)
                    ElseIf Deger = StringTable.GetString2(492596) Then
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(489222), EmbeddedData.ReadInt32(143156) <> 0)
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(489256), EmbeddedData.ReadInt32(143160) <> 0)
                    ElseIf Deger = StringTable.GetString2(492601) Then
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(489256), EmbeddedData.ReadInt32(143172) <> 0)
                    ElseIf Deger = StringTable.GetString2(492604) Then
                        ' This code pairs the C6 and C4 columns. The three codes that follow each
                        ' set just one of C6, C4 or C3.
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(26003), EmbeddedData.ReadInt32(143184) <> 0)
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(489222), EmbeddedData.ReadInt32(143188) <> 0)
                    ElseIf Deger = StringTable.GetString2(21267) Then
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(26003), EmbeddedData.ReadInt32(143200) <> 0)
                    ElseIf Deger = StringTable.GetString2(21261) Then
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(489222), EmbeddedData.ReadInt32(143212) <> 0)
                    ElseIf Deger = StringTable.GetString2(21258) Then
                        GridView1.SetRowCellValue(SatirNo, StringTable.GetString2(489211), EmbeddedData.ReadInt32(143224) <> 0)
                    End If
                End If
            Next
            ' The related data is keyed by _currentRoleId, which equals roleId here. It is loaded only
            ' inside the row-count check.
            d = AppStartup.QueryTable(StringTable.GetString2(492607) & _currentRoleId, CType(EmbeddedData.ReadInt32(143232), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(143236))
            ' This string setting is applied to SourceEdit1 before the data table is handed to it.
            InstanceHolder108.Invoke(SourceEdit1, StringTable.GetString2(488697))
            ' d now holds the second query's table, keyed by the same id as the record.
            TypeHolder20.Invoke(SourceEdit1, d)
            ' ActionButton1's visibility is read from CheckEdit1 after the loop, so it reflects
            ' the value the record just set.
            ProtectedHolder125.SetVisible(ActionButton1, If(AxleHolder.Invoke(CheckEdit1), 1, 0) = EmbeddedData.ReadInt32(143240))
        End If

        ' These three calls run whether or not the record was found and after the visibility step
        ' above, so ActionButton1 can receive both settings. Each call passes
        ' ExportContext.IsAllowed for an embedded button kind and icon kind.
        ControlEnabler.Invoke(ActionButton1, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(143244), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(143248), ExportContext.IconKind)))
        ControlEnabler.Invoke(ActionButton2, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(143252), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(143256), ExportContext.IconKind)))
        ' The third result goes to CellValueBinder together with whatever SlotHolder054 returns
        ' for GridView1.
        CellValueBinder.Invoke(SlotHolder054.Invoke(GridView1), ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(143260), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(143264), ExportContext.IconKind)))
    End Sub


End Class
