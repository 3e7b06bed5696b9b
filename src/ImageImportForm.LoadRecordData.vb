' Handles an event by filling the image import form from the database for an existing record;
' otherwise it only seeds the amount editor from _balance. For a record, _editMode is formatted
' into three queries. The first result fills the name, code, detail, amount and active editors
' plus _photoPath. The row count of the second decides whether _defaultValue and the photo add and
' delete buttons are set. The third runs only when ExportContext allows it, and its image bytes
' become images passed on with a composed string. _photoPath links the first and third steps, so
' it must be filled before the photo loop runs.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data
Imports DevExpress.XtraGrid

Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit.Forms
Imports DevExpress.XtraRichEdit

Imports DevExpress.XtraDialogs
Imports DevExpress.XtraPrinting

Imports DevExpress.XtraReports
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet



Partial Public NotInheritable Class ImageImportForm
    Inherits XtraForm

    ''' <summary>
    ''' Which branch runs depends only on _editMode compared with a stored threshold, and the else
    ''' branch touches nothing but AmountEdit.
    ''' </summary>
    Private Sub LoadRecordData(sender As Object, e As EventArgs)

        ' Cleared first so that, when the path column below is skipped, a path from an earlier
        ' load never reaches the photo comparison in the loop.
        _photoPath = ""

        If _editMode > EmbeddedData.ReadInt32(88676) Then

            ' The query text is a resource string combined with _editMode, so the row set is keyed
            ' by _editMode; the count and photo queries reuse the same key.
            Dim recordTable As DataTable = AppStartup.QueryTable(NickelHolder.Map(ResourceStrings2.GetString2(379806), InstanceHolder02.Map(_editMode)), CType(EmbeddedData.ReadInt32(88680), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(88684))

            TypeHolder56.Invoke(NameEdit, ValueConverter.Map(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88688)), ResourceStrings2.GetString2(16747))))

            TypeHolder132.Invoke(CodeEdit, SharedHolder021.Map(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88692)), ResourceStrings2.GetString2(20593))))

            ' Each optional column is tested against DBNull, and the resulting 1 or 0 is compared
            ' with a stored flag. Only on a match is the editor written, so an editor whose column
            ' fails the test keeps the value it already had.
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88696)), ResourceStrings2.GetString2(20632)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(88700) Then
                Orbit.Invoke(DetailEdit1, DefaultHolder55.Map(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88704)), ResourceStrings2.GetString2(20632))))
            End If
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88708)), ResourceStrings2.GetString2(379899)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(88712) Then
                Orbit.Invoke(DetailEdit2, DefaultHolder55.Map(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88716)), ResourceStrings2.GetString2(379899))))
            End If
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88720)), ResourceStrings2.GetString2(48433)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(88724) Then
                ProtectedInstanceHolder059.Invoke(AmountEdit, DefaultHolder55.Map(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88728)), ResourceStrings2.GetString2(48433))))
            End If
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88732)), ResourceStrings2.GetString2(85543)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(88736) Then
                SlotHolder028.Invoke(ActiveCheck, PhotoHolder073.Map(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88740)), ResourceStrings2.GetString2(85543))))
            End If
            ' _photoPath is set here and read inside the photo loop, so this step has to stay
            ' ahead of that loop.
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88744)), ResourceStrings2.GetString2(85726)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(88748) Then
                _photoPath = DefaultHolder55.Map(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88752)), ResourceStrings2.GetString2(85726)))
            End If

            ' Only the row count of this second result is used, never its contents.
            Dim countTable As DataTable = AppStartup.QueryTable(NickelHolder.Map(ResourceStrings2.GetString2(379930), InstanceHolder02.Map(_editMode)), CType(EmbeddedData.ReadInt32(88756), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(88760))

            If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(countTable)) = EmbeddedData.ReadInt32(88764) Then
                ' Although the gate is on countTable, _defaultValue is still read from
                ' recordTable.
                _defaultValue = InstanceHolder402.Map(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(recordTable), EmbeddedData.ReadInt32(88768)), ResourceStrings2.GetString2(20649))))
                ProtectedHolder125.SetVisible(PhotoAddButton, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(88772), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(88776), ExportContext.IconKind)))
                ' The delete button's visibility comes from a stored constant, while the add
                ' button's comes from a permission check.
                ProtectedHolder125.SetVisible(PhotoDeleteButton, EmbeddedData.ReadInt32(88780) <> 0)
            End If

            ' This query uses ExportContext.AuthCredentials.Connection rather than the stored
            ' connection kind used by the two queries above.
            If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(88784), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(88788), ExportContext.IconKind)) Then

                Dim photoTable As DataTable = AppStartup.QueryTable(NickelHolder.Map(ResourceStrings2.GetString2(380090), InstanceHolder02.Map(_editMode)), ExportContext.AuthCredentials.Connection, "", EmbeddedData.ReadInt32(88792))

                ' The start, step and the amount subtracted from photoTable's row count all come
                ' from stored values.
                For i As Integer = EmbeddedData.ReadInt32(88796) To PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(photoTable)) - EmbeddedData.ReadInt32(88800) Step EmbeddedData.ReadInt32(88820)

                    ' The row's byte column is cast and converted into an Image.
                    Dim photo As Image = ImageCaster.Cast(CommandKind.ToImage(ByteArrayCaster.Cast(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(photoTable), i), ResourceStrings2.GetString2(85717)))))

                    ' The string argument joins three row values with a resource separator. It
                    ' then appends either a resource suffix or an empty string, depending on
                    ' whether comparing the row's value with _photoPath gives the stored result.
                    SharedHolder064.Invoke(photo, InstanceHolder162.Map(InstanceHolder162.Map(InstanceHolder162.Map(InstanceHolder162.Map(NickelHolder.Map(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(photoTable), i), ResourceStrings2.GetString2(20649))), ResourceStrings2.GetString2(19826)), SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(photoTable), i), ResourceStrings2.GetString2(318065))), ResourceStrings2.GetString2(19826)), SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(photoTable), i), ResourceStrings2.GetString2(380270))), SharedHolder051.Map(SharedHolder048.Map(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(photoTable), i), ResourceStrings2.GetString2(20649))), _photoPath, EmbeddedData.ReadInt32(88804) <> 0) = EmbeddedData.ReadInt32(88808), ResourceStrings2.GetString2(374794), "")))

                    Dim index As Integer = FulcrumHolder.Invoke(DuneHolder.Invoke(PhotoList), photo)

                    ' A string test on a value taken from the photo, using a stored CompareMethod,
                    ' decides whether this image is shown in DefaultPhotoEdit. A later matching
                    ' row replaces an earlier one.
                    If PhotoHolder073.Map(SharedHolder26.Map(SlotHolder063.Invoke(photo), ResourceStrings2.GetString2(371795), CType(EmbeddedData.ReadInt32(88812), CompareMethod))) Then
                        SharedHolder36.Invoke(DefaultPhotoEdit, photo)
                        ProtectedHolder125.SetVisible(DefaultPhotoEdit, EmbeddedData.ReadInt32(88816) <> 0)
                    End If

                Next

            End If

        Else
            ' With no record to load, only AmountEdit is written; the other editors keep their
            ' values and _photoPath stays empty.
            GasketHolder.Invoke(AmountEdit, _balance)
        End If

    End Sub

End Class
