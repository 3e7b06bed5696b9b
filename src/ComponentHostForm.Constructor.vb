' Sets up a form for one record chosen by an integer id. It queries a table for that id, then
' reads a name, a caption and a step value from its rows and stores them in fields. The step value
' decides how the period and date editors are shown or filled. Next it builds the export popup
' menu through AddMenuEntry, where one entry returns a BarSubItem that becomes the parent of
' further entries, each added only when ExportContext.IsAllowed agrees. LoadGridData runs last, so
' every field and editor set here is ready before it.
Imports DevExpress.XtraBars

Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The parameter e is the record id. InitializeComponent must run before any other line,
    ''' because later steps set properties on designer-created controls such as TitleLabel,
    ''' PeriodEdit and the popup menu.
    ''' </summary>
    Sub New(ByVal e As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me._selectedId = e
        ' The id is joined to the query text by string concatenation. Which rows are read below
        ' comes from EmbeddedData. If the table has fewer rows than such an index needs, the Rows
        ' access throws.
        Dim dr As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(94201) & Me._selectedId, CType(EmbeddedData.ReadInt32(91624), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(91628))

        ' ToString turns a null column value into an empty string before the two chained Replace
        ' calls edit the text.
        Me._dataSourceName = dr.Rows(EmbeddedData.ReadInt32(91632))(ResourceStrings2.GetString2(384389)).ToString().Replace(ResourceStrings2.GetString2(19826), ResourceStrings2.GetString2(35428)).Replace(ResourceStrings2.GetString2(384396), ResourceStrings2.GetString2(36914))
        ' Holds the sub-menu item returned by the AddMenuEntry call further down.
        Dim q As BarSubItem
        ' This test runs after the replacements above, so it compares the edited text, not the raw
        ' column value.
        If Me._dataSourceName = ResourceStrings2.GetString2(384401) Then
            Me._dataSourceName = ResourceStrings2.GetString2(384466)
        End If

        ' CStr is used here rather than ToString, so a null value in this column raises an error
        ' instead of giving an empty string. The value becomes both the window caption and the
        ' title label text.
        Me._exportPath = CStr(dr.Rows(EmbeddedData.ReadInt32(91644))(ResourceStrings2.GetString2(21345)))
        Me.Text = Me._exportPath
        Me.TitleLabel.Text = Me.Text
        ' The column value goes to text first and then through CInt, so non-numeric text throws
        ' here.
        Me._currentStep = CInt(dr.Rows(EmbeddedData.ReadInt32(91648))(ResourceStrings2.GetString2(17442)).ToString())

        ' Steps 0, 1 and 4 set editor visibility from stored flags. Steps 2 and 3 fill a date
        ' range that ends today. Any other value leaves the designer defaults unchanged. For the
        ' start date, DateAdd applies a stored interval and amount to Today: for instance, with
        ' DateInterval.Day and -7 the start would be seven days before today.
        Select Case Me._currentStep
            Case 0, 1, 4
                Me.PeriodEdit.Visible = (EmbeddedData.ReadInt32(91652) <> 0)
                Me.StartDateEdit.Visible = (EmbeddedData.ReadInt32(91656) <> 0)
                Me.EndDateEdit.Visible = (EmbeddedData.ReadInt32(91660) <> 0)
                ' The label copies the editor's visibility, so the two always appear or hide
                ' together.
                Me.PeriodLabel.Visible = Me.PeriodEdit.Visible
            Case 2
                Me.StartDateEdit.DateTime = DateAdd(CType(EmbeddedData.ReadInt32(91664), DateInterval), EmbeddedData.ReadDouble(91668), Today)
                Me.EndDateEdit.DateTime = Today
            Case 3
                Me.StartDateEdit.DateTime = DateAdd(CType(EmbeddedData.ReadInt32(91676), DateInterval), EmbeddedData.ReadDouble(91680), Today)
                Me.EndDateEdit.DateTime = Today
        End Select

        ' Each call passes the popup, three resource strings, ExportSubItem as the parent and an
        ' image. It also passes two flags, where a stored integer is True whenever it is nonzero.
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(384543), ResourceStrings2.GetString2(381831), ResourceStrings2.GetString2(273530), Me.ExportSubItem, EmbeddedData.ReadInt32(91688) <> 0, EmbeddedData.ReadInt32(91692) <> 0, PictureHolder97.Picture)
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(384588), ResourceStrings2.GetString2(384631), ResourceStrings2.GetString2(270743), Me.ExportSubItem, EmbeddedData.ReadInt32(91696) <> 0, EmbeddedData.ReadInt32(91700) <> 0, PictureHolder97.Picture)
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(384670), ResourceStrings2.GetString2(262636), ResourceStrings2.GetString2(274961), Me.ExportSubItem, EmbeddedData.ReadInt32(91704) <> 0, EmbeddedData.ReadInt32(91708) <> 0, PictureHolder97.Picture)
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(384701), ResourceStrings2.GetString2(384746), ResourceStrings2.GetString2(274922), Me.ExportSubItem, EmbeddedData.ReadInt32(91712) <> 0, EmbeddedData.ReadInt32(91716) <> 0, PictureHolder97.Picture)
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(384813), ResourceStrings2.GetString2(384854), ResourceStrings2.GetString2(22836), Me.ExportSubItem, EmbeddedData.ReadInt32(91720) <> 0, EmbeddedData.ReadInt32(91724) <> 0, PictureHolder97.Picture)
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(384937), ResourceStrings2.GetString2(384968), ResourceStrings2.GetString2(269592), Me.ExportSubItem, EmbeddedData.ReadInt32(91728) <> 0, EmbeddedData.ReadInt32(91732) <> 0, PictureHolder97.Picture)
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(384997), ResourceStrings2.GetString2(385030), ResourceStrings2.GetString2(385071), Me.ExportSubItem, EmbeddedData.ReadInt32(91736) <> 0, EmbeddedData.ReadInt32(91740) <> 0, PictureHolder97.Picture)
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385096), ResourceStrings2.GetString2(385127), ResourceStrings2.GetString2(385186), Me.ExportSubItem, EmbeddedData.ReadInt32(91744) <> 0, EmbeddedData.ReadInt32(91748) <> 0, PictureHolder97.Picture)
        Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385211), ResourceStrings2.GetString2(385250), ResourceStrings2.GetString2(385321), Me.ExportSubItem, EmbeddedData.ReadInt32(91752) <> 0, EmbeddedData.ReadInt32(91756) <> 0, PictureHolder97.Picture)

        ' Here the parent argument is Nothing, and the returned item is cast to BarSubItem. If
        ' AddMenuEntry returned any other item type, CType would throw.
        q = CType(Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385332), ResourceStrings2.GetString2(385347), ResourceStrings2.GetString2(9196), Nothing, EmbeddedData.ReadInt32(91760) <> 0, EmbeddedData.ReadInt32(91764) <> 0, AppResources.new_32x32), BarSubItem)

        ' Each block below adds a child of q only when IsAllowed returns True for its button and
        ' icon kind. A refused entry is simply left out, and q stays in the menu even if every
        ' child is refused.
        If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91768), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91772), ExportContext.IconKind)) Then
            Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385356), ResourceStrings2.GetString2(385383), ResourceStrings2.GetString2(383649), q, EmbeddedData.ReadInt32(91776) <> 0, EmbeddedData.ReadInt32(91780) <> 0, AppResources.new_32x32)
        End If
        If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91784), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91788), ExportContext.IconKind)) Then
            Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385406), ResourceStrings2.GetString2(385449), ResourceStrings2.GetString2(383670), q, EmbeddedData.ReadInt32(91792) <> 0, EmbeddedData.ReadInt32(91796) <> 0, AppResources.forcetesting_16x16)
        End If
        If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91800), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91804), ExportContext.IconKind)) Then
            Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385492), ResourceStrings2.GetString2(385517), ResourceStrings2.GetString2(383707), q, EmbeddedData.ReadInt32(91808) <> 0, EmbeddedData.ReadInt32(91812) <> 0, AppResources.reportlayoutpivottable_16x16)
        End If
        If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91816), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91820), ExportContext.IconKind)) Then
            Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385564), ResourceStrings2.GetString2(385587), ResourceStrings2.GetString2(383760), q, EmbeddedData.ReadInt32(91824) <> 0, EmbeddedData.ReadInt32(91828) <> 0, AppResources.expandcollapse_16x16)
        End If
        If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91832), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91836), ExportContext.IconKind)) Then
            Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385622), ResourceStrings2.GetString2(385643), ResourceStrings2.GetString2(383745), q, EmbeddedData.ReadInt32(91840) <> 0, EmbeddedData.ReadInt32(91844) <> 0, AppResources.notes_16x16)
        End If
        If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91848), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91852), ExportContext.IconKind)) Then
            Me.AddMenuEntry(Me.ExportPopupMenu, ResourceStrings2.GetString2(385660), ResourceStrings2.GetString2(385689), ResourceStrings2.GetString2(383777), q, EmbeddedData.ReadInt32(91856) <> 0, EmbeddedData.ReadInt32(91860) <> 0, AppResources.reading_16x16)
        End If

        ' This runs after the date editors and all fields are set, so the grid load can use them.
        Me.LoadGridData()

    End Sub

End Class
