' Event handlers for a DevExpress form that act on the grid view Sec_gridView1. Two of them open
' an EditDialog: one passes a value taken from the grid, the other passes Nothing and a string
' built from _selectedId. One passes the grid to AccessChecker.Apply, and one configures a
' GridColumn under a number it searches for among the existing columns. Two open GridEditForm or
' MainForm4 as MDI children for an id read from the grid, and one reloads the grid. Every handler
' hands any exception, with its locals, to ExceptionReporter and then rethrows it, so callers
' still see the failure.
Partial Public Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnOpenItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim Det As EditDialog
        Try
            SharedInstanceHolder035.Invoke(SplashScreenManager1)
            ' If the splash call or this constructor throws, Det is still Nothing when it reaches
            ' the reporter.
            Det = New EditDialog(Sec_gridView1, PhotoHolder102.Invoke(Sec_gridView1), "")
            Falcon.Invoke(Det)
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, sender, e, Det)
            Throw
        End Try
    End Sub

    Private Sub OnCreateItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim Det As EditDialog
        Try
            SharedInstanceHolder035.Invoke(SplashScreenManager1)
            ' Unlike the open handler, this passes no grid value; the third argument is built from
            ' a table string and the current _selectedId.
            Det = New EditDialog(Sec_gridView1, Nothing, NickelHolder.Run(StringTable.GetString2(383640), InstanceHolder02.Run(_selectedId)))
            Falcon.Invoke(Det)
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, sender, e, Det)
            Throw
        End Try
    End Sub

    Private Sub OnExportClick(sender As Object, e As EventArgs)
        Try
            ' The grid is passed with an empty string, and failures go through
            ' LogClosingException, as in the refresh handler.
            AccessChecker.Apply(Sec_gridView1, "")
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub ProcessGridRows(sender As Object, e As EventArgs)
        Dim Item As DevExpress.XtraGrid.Columns.GridColumn
        Dim Odeme_ID As Integer
        Dim BoslukSay_ As Integer
        Dim i As Integer
        Try
            Item = ScrollSteps.Run()

            ' Tries candidate numbers in order. For each one, Odeme_ID starts equal to the
            ' candidate and is overwritten with another stored value whenever any column passes
            ' the PopoverHost check for it.
            For BoslukSay_ = EmbeddedData.ReadInt32(91556) To EmbeddedData.ReadInt32(91584) Step EmbeddedData.ReadInt32(91580)
                Odeme_ID = BoslukSay_
                For i = EmbeddedData.ReadInt32(91560) To PhotoHolder104.Invoke(ColumnCollectionGetter.Invoke(Sec_gridView1)) - EmbeddedData.ReadInt32(91564) Step EmbeddedData.ReadInt32(91576)
                    ' The check runs against column i for the current candidate, so a single match
                    ' is enough to reject the candidate.
                    If PopoverHost.Run(Fen.Invoke(DockPanelHost.Invoke(ColumnCollectionGetter.Invoke(Sec_gridView1), i)), BoslukSay_, EmbeddedData.ReadInt32(91568) <> 0) Then
                        Odeme_ID = EmbeddedData.ReadInt32(91572)
                    End If
                Next
                ' The first candidate that no column matched is kept and ends the search. For
                ' example, if some column matches the first candidate but none matches the second,
                ' Odeme_ID ends as the second. If every candidate is matched, Odeme_ID keeps the
                ' stored value from the last overwrite; if the range is empty, it stays 0.
                If Odeme_ID = BoslukSay_ Then
                    Exit For
                End If
            Next

            ' The chosen number is combined with a table string for each of these three settings
            ' and is also passed to ListHost, so all four carry the same number.
            Velvet.Invoke(Item, NickelHolder.Run(StringTable.GetString2(384362), InstanceHolder02.Run(Odeme_ID)))
            RegionHost.Invoke(Item, NickelHolder.Run(StringTable.GetString2(384371), InstanceHolder02.Run(Odeme_ID)))
            Outcrop.Invoke(Item, NickelHolder.Run(StringTable.GetString2(384382), InstanceHolder02.Run(Odeme_ID)))

            ColumnVisibility.Invoke(DefaultFonts.Invoke(Item), EmbeddedData.ReadInt32(91588) <> 0)
            WorkerHost.Invoke(DefaultFonts.Invoke(Item), EmbeddedData.ReadInt32(91592) <> 0)
            PhotoHolder138.Invoke(Item, EmbeddedData.ReadInt32(91596) <> 0)
            InstanceHolder17.Invoke(DefaultFonts.Invoke(Item), EmbeddedData.ReadInt32(91600) <> 0)
            SlotHolder077.Invoke(DefaultFonts.Invoke(Item), EmbeddedData.ReadInt32(91604) <> 0)
            PhotoHolder126.Invoke(DefaultFonts.Invoke(Item), EmbeddedData.ReadInt32(91608) <> 0)
            SharedHolder144.Invoke(Item, EmbeddedData.ReadInt32(91612) <> 0)
            ColumnFlagSetter.Invoke(Item, EmbeddedData.ReadInt32(91616))
            ColumnHeight.Invoke(Item, EmbeddedData.ReadInt32(91620))
            ListHost.Invoke(Item, Odeme_ID)

            ' This runs only after the column is fully set up. On failure, the reporter receives
            ' Item, Odeme_ID and both loop counters as they stood when it failed.
            RowFinder.Invoke(ColumnCollectionGetter.Invoke(Sec_gridView1), Item)
        Catch ex As Exception
            ExceptionReporter.ReportGridError(ex, Me, sender, e, Item, Odeme_ID, BoslukSay_, i)
            Throw
        End Try
    End Sub

    Private Sub RunStepAction(sender As Object, e As EventArgs)
        Dim DizinIslemID As Integer
        Dim KazaOdemeEmirleriTakibiOrtak_Form_ As GridEditForm
        Dim OdemeDizinIslemID As Integer
        Dim OdemeEmirleriTakibiOrtak_Form_ As MainForm4
        Dim innerEx As Exception
        Try
            ' Any failure while reading the id or opening the form is caught by the inner Catch and
            ' passed on to the outer handler.
            Try
                ' Steps 0, 1 and 4 open GridEditForm and step 2 opens MainForm4; step 3 and any
                ' other value open nothing.
                Select Case _currentStep

                    Case 0, 1, 4

                        ' The grid value under this key is converted to Integer. If that throws,
                        ' no form is created and DizinIslemID reaches the reporter as 0.
                        DizinIslemID = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(Sec_gridView1, StringTable.GetString2(16747)))
                        KazaOdemeEmirleriTakibiOrtak_Form_ = New GridEditForm(DizinIslemID)
                        ZoomLevels.SetMdiParent(KazaOdemeEmirleriTakibiOrtak_Form_, TypeHolder53.Invoke(Me))
                        SharedHolder107.Show(KazaOdemeEmirleriTakibiOrtak_Form_)

                    Case 2

                        ' This uses a different key from the GridEditForm branch, so the two forms
                        ' are opened with different ids from the same grid.
                        OdemeDizinIslemID = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(Sec_gridView1, StringTable.GetString2(20649)))
                        OdemeEmirleriTakibiOrtak_Form_ = New MainForm4(OdemeDizinIslemID)
                        ZoomLevels.SetMdiParent(OdemeEmirleriTakibiOrtak_Form_, TypeHolder53.Invoke(Me))
                        SharedHolder107.Show(OdemeEmirleriTakibiOrtak_Form_)
                    Case 3
                End Select

            Catch innerEx
                Throw
            End Try
        Catch ex As Exception
            ExceptionReporter.ReportStepActionError(ex, Me, sender, e, DizinIslemID, KazaOdemeEmirleriTakibiOrtak_Form_, OdemeDizinIslemID, OdemeEmirleriTakibiOrtak_Form_, innerEx)
            Throw
        End Try

    End Sub

    Private Sub RunSingleStep(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim DizinIslemID As Integer
        Dim KazaOdemeEmirleriTakibiOrtak_Form_ As GridEditForm
        Dim innerEx As Exception
        Try
            Try
                ' This is the same sequence as the step 0, 1 and 4 branch of RunStepAction, but it
                ' runs without checking _currentStep.
                DizinIslemID = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(Sec_gridView1, StringTable.GetString2(16747)))
                KazaOdemeEmirleriTakibiOrtak_Form_ = New GridEditForm(DizinIslemID)
                ZoomLevels.SetMdiParent(KazaOdemeEmirleriTakibiOrtak_Form_, TypeHolder53.Invoke(Me))
                SharedHolder107.Show(KazaOdemeEmirleriTakibiOrtak_Form_)
            Catch innerEx
                Throw
            End Try
        Catch ex As Exception
            ExceptionReporter.ReportSingleStepError(ex, Me, sender, e, DizinIslemID, KazaOdemeEmirleriTakibiOrtak_Form_, innerEx)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The debugger steps over this handler, but exceptions from LoadGridData are still logged and
    ''' rethrown.
    ''' </summary>
    <DebuggerStepThrough()>
    Private Sub OnRefreshGridClick(sender As Object, e As EventArgs)
        Try
            LoadGridData()
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub
End Class
