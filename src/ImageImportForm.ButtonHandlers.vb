' These handlers run a task-picker form that imports images for a record. The task list editor is
' filled from a database query, and it is filled again after the production place dialog closes,
' so changes made there show up. Chosen image files each go through ImageProcessor, and the result
' is shown in the preview and picture editors. Delete asks for confirmation, then runs one command
' with parameters built from _editMode and the user id. On success it syncs _recordId with the
' mobile service, sets DialogResult and closes.
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public NotInheritable Class ImageImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DateEditor As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents PictureEditor As DevExpress.XtraEditors.PictureEdit

    ''' <summary>
    ''' Runs a query whose text joins two stored strings around a stored number. It then walks the
    ''' result by index and hands one named column of each row to the task list editor's items.
    ''' </summary>
    Private Sub LoadTaskRows()
        Dim Tablo As DataTable
        Dim Kac As Integer
        Tablo = AppStartup.QueryTable(StringTable.GetString2(371235) & CStr(EmbeddedData.ReadInt32(88532)) & StringTable.GetString2(371340), CType(EmbeddedData.ReadInt32(88536), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(88540))
        SlotHolder085.Invoke(PhotoHolder015.Invoke(Gorse.Invoke(TaskListEdit)))
        ' The start, step and offset all come from stored values, and the upper limit is derived
        ' from the queried table.
        For Kac = EmbeddedData.ReadInt32(88544) To PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(Tablo)) - EmbeddedData.ReadInt32(88548) Step EmbeddedData.ReadInt32(88552)
            ListPopulator.Invoke(PhotoHolder015.Invoke(Gorse.Invoke(TaskListEdit)), ValueConverter.Execute(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(Tablo), Kac), StringTable.GetString2(20632))))
        Next
    End Sub

    ''' <summary>
    ''' The pressed button's value is compared with a stored string, and only a match opens the
    ''' place dialog.
    ''' </summary>
    Private Sub OnTaskListButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Dim PlaceForm As ProductionPlaceForm = Nothing
        Dim Secilen As String = SharedHolder023.Invoke(SharedInstanceHolder029.Invoke(e))
        If SharedHolder048.Execute(Secilen, StringTable.GetString2(369734), EmbeddedData.ReadInt32(88556) <> 0) = EmbeddedData.ReadInt32(88560) Then
            PlaceForm = New ProductionPlaceForm(CType(EmbeddedData.ReadInt32(88564), PageScraper.ResponseKind))
            PlaceForm.ShowDialog()
            ' The dialog is disposed before the reload so its resources are released even though
            ' the form stays open.
            PlaceForm.Dispose()
            LoadTaskRows()
        End If
    End Sub

    ''' <summary>
    ''' The dialog options are set before it is shown. The ShowDialog result is not checked, so the
    ''' loop works from whatever FileNames holds afterwards.
    ''' </summary>
    Private Sub OnChooseFileClick(sender As Object, e As EventArgs)
        Dim I_Resim_Yolu As String
        Dim I_Resmim As Image
        Dim I_Dosya_Adi As String
        ProtectedHolder37.Invoke(OpenFileDialog, EmbeddedData.ReadInt32(88568) <> 0)
        SharedHolder116.Invoke(OpenFileDialog, EmbeddedData.ReadInt32(88572) <> 0)
        SharedHolder67.Invoke(OpenFileDialog, StringTable.GetString2(378981))
        FeldsparHolder.Invoke(OpenFileDialog, "")
        OpenFileDialog.ShowDialog()
        For Each I_Resim_Yolu In OpenFileDialog.FileNames
            I_Resmim = Nothing
            ' Every optional argument is passed empty. The returned name is used both as the path
            ' to load the image from and, split into two parts, in its text.
            I_Dosya_Adi = ImageProcessor.ProcessImage(I_Resim_Yolu, "", "", "", "", "", "", "", StringTable.GetString2(93894), CType(EmbeddedData.ReadInt32(88580), ImageProcessor.ImageMode), EmbeddedData.ReadInt32(88584) <> 0, "", EmbeddedData.ReadInt32(88588) <> 0)
            Using I_Resmim
                ' The inner If turns the comparison into 1 or 0 before comparing with a stored
                ' number, so that number decides whether a match or a mismatch loads the image.
                If If(SharedHolder048.Execute(I_Dosya_Adi, "", EmbeddedData.ReadInt32(88592) <> 0) = EmbeddedData.ReadInt32(88596), 1, 0) = EmbeddedData.ReadInt32(88600) Then
                    I_Resmim = DefaultHolder23.Execute(I_Dosya_Adi)
                    SharedHolder064.Invoke(I_Resmim, StringTable.GetString2(93901) & CommandKind.GetFirstPart(I_Dosya_Adi) & StringTable.GetString2(19826) & CommandKind.GetSecondPart(I_Dosya_Adi))

                    ' The picture editor is updated and made visible only when the preview's value
                    ' equals a stored number. The preview itself is updated in both cases.
                    If PhotoHolder104.Invoke(DuneHolder.Invoke(PreviewEdit)) = EmbeddedData.ReadInt32(88604) Then
                        SharedHolder064.Invoke(I_Resmim, InstanceHolder162.Execute(SlotHolder063.Invoke(I_Resmim), StringTable.GetString2(374794)))
                        SharedHolder36.Invoke(PictureEditor, I_Resmim)
                        ProtectedHolder125.SetVisible(PictureEditor, EmbeddedData.ReadInt32(88608) <> 0)
                    End If

                    FulcrumHolder.Invoke(DuneHolder.Invoke(PreviewEdit), I_Resmim)
                    ProtectedHolder125.SetVisible(ImageActionButton, EmbeddedData.ReadInt32(88612) <> 0)
                End If
            End Using
        Next
    End Sub

    Private Sub OnCancelClick(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OnDeleteClick(sender As Object, e As EventArgs)
        Dim Sonuc As Integer
        Dim Parametreler As String()
        ' Three entries are filled at stored indexes, and each ends with _editMode, so all three
        ' target the same record.
        Parametreler = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(88624))
        ' Answering the confirmation with the compared button leaves the form open with nothing
        ' run; every other answer runs the commands.
        If MsgBox(StringTable.GetString2(379171), CType(EmbeddedData.ReadInt32(88628), MsgBoxStyle)) = EmbeddedData.ReadInt32(88632) Then
        Else
            Parametreler(EmbeddedData.ReadInt32(88636)) = StringTable.GetString2(379423) & CStr(_editMode)
            Parametreler(EmbeddedData.ReadInt32(88640)) = StringTable.GetString2(379512) & CStr(_editMode)
            ' This entry also carries the logged-in user's id, so the command is tied to the user
            ' who ran it.
            Parametreler(EmbeddedData.ReadInt32(88644)) = StringTable.GetString2(375415) & CStr(ExportContext.AuthCredentials.UserId) & StringTable.GetString2(379668) & CStr(_editMode)
            Sonuc = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(88648), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(88652), "", Nothing, StringTable.GetString2(375529), Parametreler)
            ' A result below the stored threshold only shows an error and leaves the form open for
            ' a retry.
            If Sonuc < EmbeddedData.ReadInt32(88656) Then
                MsgBox(StringTable.GetString2(362517), CType(EmbeddedData.ReadInt32(88660), MsgBoxStyle))
            Else
                ' The sync and the success message come before the DialogResult is set, and the
                ' DialogResult is set before Close so the caller reads it after the form shuts.
                SiteNoteSync.SyncWithMobileService(Me, _recordId, EmbeddedData.ReadInt32(88664) <> 0)
                MsgBox(StringTable.GetString2(379757), CType(EmbeddedData.ReadInt32(88668), MsgBoxStyle))
                Me.DialogResult = CType(EmbeddedData.ReadInt32(88672), DialogResult)
                Me.Close()
            End If
        End If
    End Sub
End Class
