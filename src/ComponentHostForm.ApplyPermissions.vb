' Sets up the toolbar buttons of ComponentHostForm from a value read from the database.
' ApplyPermissions runs one query keyed by its integer argument and pulls a single string out of
' the result. It then makes three passes over the same fourteen BarItem fields. The first pass
' gives every item a baseline visibility, the second overrides a subset chosen by matching that
' string against a chain of resource strings, and the third passes each item to EasingCurves.Apply
' with the result of an ExportContext.IsAllowed check. Later passes write to items that earlier
' ones already set, so the order of the passes decides what the user ends up with. Any failure is
' reported along with the method's local state and then rethrown to the caller.
Imports DevExpress.XtraBars

Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' The argument e is used twice: it is formatted into the query text through
    ''' InstanceHolder02.Invoke, and it is handed to ErrorReporter on failure.
    ''' </summary>
    Private Sub ApplyPermissions(e As Integer)
        ' mDt and str are declared before Try so the Catch block can still see them; whichever one
        ' was not yet assigned reaches the reporter as Nothing.
        Dim mDt As DataTable = Nothing
        Dim str As String = Nothing
        Try
            ' TextFormatter.Invoke builds the command text from two resource strings placed around
            ' the value derived from e, so the query differs per argument. The remaining arguments
            ' to AppStartup.QueryTable are fixed: a stored value cast to CommandKind.DbConnection,
            ' an empty string and another stored integer.
            mDt = AppStartup.QueryTable(TextFormatter.Invoke(ResourceStrings2.GetString2(383946), InstanceHolder02.Invoke(e), ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(91084), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(91088))
            ' str is filled only when the value that SharedInstanceHolder062 and PhotoHolder117
            ' derive from the result table equals the stored value. Otherwise str stays Nothing,
            ' and the comparison chain below runs against Nothing.
            If PhotoHolder117.Apply(SharedInstanceHolder062.Apply(mDt)) = EmbeddedData.ReadInt32(91092) Then
                ' The string is taken in steps: ColumnAccessor picks an entry by a stored index,
                ' SingletonHolder32 reads from it using a resource-string key, and PhotoHolder080
                ' converts the result.
                str = PhotoHolder080.Apply(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(mDt), EmbeddedData.ReadInt32(91096)), ResourceStrings2.GetString2(60493)))
            End If
            ' In the baseline pass, every one of the fourteen items gets a visibility before any
            ' branch runs. The branches below touch only a subset, so an item not named in the
            ' matching branch keeps the value set here. Dropping an item from this block would
            ' leave it with whatever visibility it had before the call.
            SlotHolder075.Apply(BarItem_Kaydet, CType(EmbeddedData.ReadInt32(91100), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Düzenle, CType(EmbeddedData.ReadInt32(91104), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Sil, CType(EmbeddedData.ReadInt32(91108), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Birleştir, CType(EmbeddedData.ReadInt32(91112), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Yazdırma_Listesi, CType(EmbeddedData.ReadInt32(91116), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Fiş_Bas, CType(EmbeddedData.ReadInt32(91120), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Kapat, CType(EmbeddedData.ReadInt32(91124), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Tablolar_Arası_Aktar, CType(EmbeddedData.ReadInt32(91128), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Temizle, CType(EmbeddedData.ReadInt32(91132), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Yedekleri_Listele, CType(EmbeddedData.ReadInt32(91136), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Kategori_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91140), BarItemVisibility))
            SlotHolder075.Apply(BarItem_Üretici_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91144), BarItemVisibility))
            SlotHolder075.Apply(BarItem_DövizliBirim_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91148), BarItemVisibility))
            SlotHolder075.Apply(BarItem_PazaryeriSatisTuru_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91152), BarItemVisibility))
            ' Each test compares str with a different resource string through
            ' SharedHolder048.Invoke, whose third argument is a Boolean computed from stored data,
            ' and checks the integer result against a stored value. In this If/ElseIf chain only
            ' the first matching test's overrides run, so reordering branches changes which
            ' overrides win when more than one could match. This branch overrides seven items.
            If SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384043), EmbeddedData.ReadInt32(91156) <> 0) = EmbeddedData.ReadInt32(91160) Then
                SlotHolder075.Apply(BarItem_Kaydet, CType(EmbeddedData.ReadInt32(91164), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Düzenle, CType(EmbeddedData.ReadInt32(91168), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Sil, CType(EmbeddedData.ReadInt32(91172), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Temizle, CType(EmbeddedData.ReadInt32(91176), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Üretici_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91180), BarItemVisibility))
                SlotHolder075.Apply(BarItem_DövizliBirim_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91184), BarItemVisibility))
                SlotHolder075.Apply(BarItem_PazaryeriSatisTuru_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91188), BarItemVisibility))
            ElseIf SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384074), EmbeddedData.ReadInt32(91192) <> 0) = EmbeddedData.ReadInt32(91196) Then
                ' For the second string, six items are overridden, among them
                ' BarItem_Yazdırma_Listesi and BarItem_Kapat, which the first branch leaves at
                ' baseline.
                SlotHolder075.Apply(BarItem_Kaydet, CType(EmbeddedData.ReadInt32(91200), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Düzenle, CType(EmbeddedData.ReadInt32(91204), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Sil, CType(EmbeddedData.ReadInt32(91208), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Yazdırma_Listesi, CType(EmbeddedData.ReadInt32(91212), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Kapat, CType(EmbeddedData.ReadInt32(91216), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Temizle, CType(EmbeddedData.ReadInt32(91220), BarItemVisibility))
            ElseIf SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384121), EmbeddedData.ReadInt32(91224) <> 0) = EmbeddedData.ReadInt32(91228) Then
                ' For the third string, thirteen items are overridden; only BarItem_Kapat keeps
                ' its baseline visibility.
                SlotHolder075.Apply(BarItem_Kaydet, CType(EmbeddedData.ReadInt32(91232), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Düzenle, CType(EmbeddedData.ReadInt32(91236), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Sil, CType(EmbeddedData.ReadInt32(91240), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Birleştir, CType(EmbeddedData.ReadInt32(91244), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Yazdırma_Listesi, CType(EmbeddedData.ReadInt32(91248), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Fiş_Bas, CType(EmbeddedData.ReadInt32(91252), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Tablolar_Arası_Aktar, CType(EmbeddedData.ReadInt32(91256), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Temizle, CType(EmbeddedData.ReadInt32(91260), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Yedekleri_Listele, CType(EmbeddedData.ReadInt32(91264), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Kategori_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91268), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Üretici_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91272), BarItemVisibility))
                SlotHolder075.Apply(BarItem_DövizliBirim_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91276), BarItemVisibility))
                SlotHolder075.Apply(BarItem_PazaryeriSatisTuru_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91280), BarItemVisibility))
            ElseIf SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384134), EmbeddedData.ReadInt32(91284) <> 0) = EmbeddedData.ReadInt32(91288) Then
                ' For the fourth string, only BarItem_Birleştir and BarItem_Temizle change.
                SlotHolder075.Apply(BarItem_Birleştir, CType(EmbeddedData.ReadInt32(91292), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Temizle, CType(EmbeddedData.ReadInt32(91296), BarItemVisibility))
            ElseIf SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384147), EmbeddedData.ReadInt32(91300) <> 0) = EmbeddedData.ReadInt32(91304) Then
                ' For the fifth string, five items are overridden, and BarItem_Düzenle is not
                ' among them.
                SlotHolder075.Apply(BarItem_Kaydet, CType(EmbeddedData.ReadInt32(91308), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Sil, CType(EmbeddedData.ReadInt32(91312), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Temizle, CType(EmbeddedData.ReadInt32(91316), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Yedekleri_Listele, CType(EmbeddedData.ReadInt32(91320), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Kategori_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91324), BarItemVisibility))
            ElseIf SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384180), EmbeddedData.ReadInt32(91328) <> 0) = EmbeddedData.ReadInt32(91332) Then
                ' For the sixth string, eight items are overridden, including all four
                ' Toplu_Güncelle items.
                SlotHolder075.Apply(BarItem_Kaydet, CType(EmbeddedData.ReadInt32(91336), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Temizle, CType(EmbeddedData.ReadInt32(91340), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Birleştir, CType(EmbeddedData.ReadInt32(91344), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Yedekleri_Listele, CType(EmbeddedData.ReadInt32(91348), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Kategori_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91352), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Üretici_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91356), BarItemVisibility))
                SlotHolder075.Apply(BarItem_DövizliBirim_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91360), BarItemVisibility))
                SlotHolder075.Apply(BarItem_PazaryeriSatisTuru_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91364), BarItemVisibility))
            ElseIf SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384205), EmbeddedData.ReadInt32(91368) <> 0) = EmbeddedData.ReadInt32(91372) OrElse SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384270), EmbeddedData.ReadInt32(91376) <> 0) = EmbeddedData.ReadInt32(91380) OrElse SharedHolder048.Invoke(str, ResourceStrings2.GetString2(384327), EmbeddedData.ReadInt32(91384) <> 0) = EmbeddedData.ReadInt32(91388) Then
                ' Nine items are overridden here; BarItem_Birleştir, BarItem_Yazdırma_Listesi,
                ' BarItem_Fiş_Bas, BarItem_Kapat and BarItem_Tablolar_Arası_Aktar keep their
                ' baseline.
                SlotHolder075.Apply(BarItem_Kaydet, CType(EmbeddedData.ReadInt32(91400), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Düzenle, CType(EmbeddedData.ReadInt32(91404), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Sil, CType(EmbeddedData.ReadInt32(91408), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Temizle, CType(EmbeddedData.ReadInt32(91412), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Yedekleri_Listele, CType(EmbeddedData.ReadInt32(91416), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Kategori_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91420), BarItemVisibility))
                SlotHolder075.Apply(BarItem_Üretici_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91424), BarItemVisibility))
                SlotHolder075.Apply(BarItem_DövizliBirim_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91428), BarItemVisibility))
                SlotHolder075.Apply(BarItem_PazaryeriSatisTuru_Toplu_Güncelle, CType(EmbeddedData.ReadInt32(91432), BarItemVisibility))
            Else
                ' When no string matched, the items keep their baseline visibility.
                ' QuartzHolder.Invoke returns a Boolean that is turned into 1 or 0 so it can be
                ' compared with the stored integer. On a match the user sees a message, and
                ' execution then continues to the final pass instead of stopping.
                If If(QuartzHolder.Invoke(str), 1, 0) = EmbeddedData.ReadInt32(91436) Then
                    ' The message text is built by NickelHolder.Invoke from str and a resource
                    ' string, the style is a stored value cast to MsgBoxStyle, and
                    ' SessionSettings.Value is passed through unchanged.
                    MessageBoxHelper.ShowMessage(NickelHolder.Invoke(str, ResourceStrings2.GetString2(383835)), CType(EmbeddedData.ReadInt32(91440), MsgBoxStyle), SessionSettings.Value)
                End If
            End If
            ' The final pass runs after whichever branch applied. Each of the same fourteen items,
            ' in the baseline order, goes to EasingCurves.Apply with the result of
            ' ExportContext.IsAllowed for its own ButtonKind and IconKind pair. This step does not
            ' read str, so it runs the same way for every branch, including the no-match path.
            EasingCurves.Apply(BarItem_Kaydet, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91444), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91448), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Düzenle, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91452), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91456), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Sil, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91460), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91464), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Birleştir, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91468), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91472), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Yazdırma_Listesi, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91476), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91480), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Fiş_Bas, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91484), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91488), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Kapat, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91492), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91496), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Tablolar_Arası_Aktar, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91500), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91504), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Temizle, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91508), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91512), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Yedekleri_Listele, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91516), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91520), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Kategori_Toplu_Güncelle, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91524), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91528), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_Üretici_Toplu_Güncelle, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91532), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91536), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_DövizliBirim_Toplu_Güncelle, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91540), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91544), ExportContext.IconKind)))
            EasingCurves.Apply(BarItem_PazaryeriSatisTuru_Toplu_Güncelle, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(91548), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(91552), ExportContext.IconKind)))
        Catch ex As Exception
            ' The report receives the form, the original argument and the current mDt and str. If
            ' the query itself throws, both locals are still Nothing; a failure during the button
            ' passes carries the loaded table and string.
            ErrorReporter.HandleItemClickError(ex, Me, e, mDt, str)
            ' Throw without an operand rethrows the same exception with its original stack trace,
            ' so the caller still sees the failure after it is reported. Any button changes made
            ' before the error stay in place.
            Throw
        End Try

    End Sub


End Class
