Public NotInheritable Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ApplyMenuVisibility()
        Dim lastError As Exception = Nothing
        Try
            Try
                SlotHolder126.Apply(MLT1, 
                                    ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3300), ExportContext.ButtonKind), 
                                     CType(EmbeddedData.ReadInt32(3304), ExportContext.IconKind)))
                SlotHolder126.Apply(MLT2, 
                                    ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3308), ExportContext.ButtonKind), 
                                     CType(EmbeddedData.ReadInt32(3312), ExportContext.IconKind)))
                SlotHolder126.Apply(MLT3, 
                                    ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3316), ExportContext.ButtonKind), 
                                     CType(EmbeddedData.ReadInt32(3320), ExportContext.IconKind)))
                SlotHolder126.Apply(MLT4, 
                                    ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3324), ExportContext.ButtonKind), 
                                     CType(EmbeddedData.ReadInt32(3328), ExportContext.IconKind)))

                PoolHost.Apply(SF5, 
                               ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3332), ExportContext.ButtonKind), 
                                CType(EmbeddedData.ReadInt32(3336), ExportContext.IconKind)))
                PoolHost.Apply(DF6, 
                               ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3340), ExportContext.ButtonKind), 
                                CType(EmbeddedData.ReadInt32(3344), ExportContext.IconKind)))
                If If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3348), ExportContext.ButtonKind), 
                                              CType(EmbeddedData.ReadInt32(3352), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(3356) Then
                    SlotHolder075.Apply(BarSubItem3, CType(EmbeddedData.ReadInt32(3360), DevExpress.XtraBars.BarItemVisibility))
                End If

                If If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3364), ExportContext.ButtonKind), 
                                              CType(EmbeddedData.ReadInt32(3368), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(3372) Then SlotHolder075.Apply(Ac21, CType(EmbeddedData.ReadInt32(3376), DevExpress.XtraBars.BarItemVisibility))
                If If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3380), ExportContext.ButtonKind), 
                                              CType(EmbeddedData.ReadInt32(3384), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(3388) Then SlotHolder075.Apply(PairMNGBtn, CType(EmbeddedData.ReadInt32(3392), DevExpress.XtraBars.BarItemVisibility))
                PoolHost.Apply(MnkEntegratrBtn, 
                               ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3396), ExportContext.ButtonKind), 
                                CType(EmbeddedData.ReadInt32(3400), ExportContext.IconKind)))

                SlotHolder075.Apply(MnkGirisBtn, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3404), ExportContext.ButtonKind), 
                                                                                                                               CType(EmbeddedData.ReadInt32(3408), ExportContext.IconKind)), 
                                                                                                       CType(EmbeddedData.ReadInt32(3412), DevExpress.XtraBars.BarItemVisibility), 
                                                                                                       CType(EmbeddedData.ReadInt32(3416), DevExpress.XtraBars.BarItemVisibility))), DevExpress.XtraBars.BarItemVisibility))

                SlotHolder075.Apply(BarBtnSfrIadeIrs, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3420), ExportContext.ButtonKind), 
                                                                                                                                    CType(EmbeddedData.ReadInt32(3424), ExportContext.IconKind)), 
                                                                                                            CType(EmbeddedData.ReadInt32(3428), DevExpress.XtraBars.BarItemVisibility), 
                                                                                                            CType(EmbeddedData.ReadInt32(3432), DevExpress.XtraBars.BarItemVisibility))), DevExpress.XtraBars.BarItemVisibility))

                SlotHolder075.Apply(BarBtnSfrIadeTL, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3436), ExportContext.ButtonKind), 
                                                                                                                                   CType(EmbeddedData.ReadInt32(3440), ExportContext.IconKind)), 
                                                                                                           CType(EmbeddedData.ReadInt32(3444), DevExpress.XtraBars.BarItemVisibility), 
                                                                                                           CType(EmbeddedData.ReadInt32(3448), DevExpress.XtraBars.BarItemVisibility))), DevExpress.XtraBars.BarItemVisibility))

                SlotHolder075.Apply(BarBtnSfrMail, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3452), ExportContext.ButtonKind), 
                                                                                                                                 CType(EmbeddedData.ReadInt32(3456), ExportContext.IconKind)), 
                                                                                                         CType(EmbeddedData.ReadInt32(3460), DevExpress.XtraBars.BarItemVisibility), 
                                                                                                         CType(EmbeddedData.ReadInt32(3464), DevExpress.XtraBars.BarItemVisibility))), DevExpress.XtraBars.BarItemVisibility))

                SlotHolder075.Apply(BarBtnSfrPositioningFast, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3468), ExportContext.ButtonKind), 
                                                                                                                                            CType(EmbeddedData.ReadInt32(3472), ExportContext.IconKind)), 
                                                                                                                    CType(EmbeddedData.ReadInt32(3476), DevExpress.XtraBars.BarItemVisibility), 
                                                                                                                    CType(EmbeddedData.ReadInt32(3480), DevExpress.XtraBars.BarItemVisibility))), DevExpress.XtraBars.BarItemVisibility))
                PoolHost.Apply(BarBtnIptListesiGuncelle, 
                               ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3484), ExportContext.ButtonKind), 
                                CType(EmbeddedData.ReadInt32(3488), ExportContext.IconKind)))
                PoolHost.Apply(MnkEntegratrBakimBtn, 
                               ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3492), ExportContext.ButtonKind), 
                                CType(EmbeddedData.ReadInt32(3496), ExportContext.IconKind)))
                PoolHost.Apply(BagirsakBakimBtn, 
                               ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3500), ExportContext.ButtonKind), 
                                CType(EmbeddedData.ReadInt32(3504), ExportContext.IconKind)))

                SlotHolder075.Apply(BarBtnSfrEgitimSayfala, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3508), ExportContext.ButtonKind), 
                                                                                                                                          CType(EmbeddedData.ReadInt32(3512), ExportContext.IconKind)), 
                                                                                                                  CType(EmbeddedData.ReadInt32(3516), DevExpress.XtraBars.BarItemVisibility), 
                                                                                                                  CType(EmbeddedData.ReadInt32(3520), DevExpress.XtraBars.BarItemVisibility))), DevExpress.XtraBars.BarItemVisibility))
                SlotHolder075.Apply(BarBtnSfrEgitimPrd, CType(InstanceHolder70.Convert2(SharedHolder051.Map(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3524), ExportContext.ButtonKind), 
                                                                                                                                      CType(EmbeddedData.ReadInt32(3528), ExportContext.IconKind)), 
                                                                                                              CType(EmbeddedData.ReadInt32(3532), DevExpress.XtraBars.BarItemVisibility), 
                                                                                                              CType(EmbeddedData.ReadInt32(3536), DevExpress.XtraBars.BarItemVisibility))), DevExpress.XtraBars.BarItemVisibility))

                PoolHost.Apply(BarBtnSfrSaeEgitimSayfasi, 
                               ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3540), ExportContext.ButtonKind), 
                                CType(EmbeddedData.ReadInt32(3544), ExportContext.IconKind)))
                SlotHolder075.Apply(BarBtnUpdateHatirlaticiBasliyorum, 
                                    CType(CInt(CUInt(If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3548), ExportContext.ButtonKind), 
                                    CType(EmbeddedData.ReadInt32(3552), ExportContext.IconKind)), 1, 0)) > 
                                    CUInt(EmbeddedData.ReadInt32(3556))), DevExpress.XtraBars.BarItemVisibility))
                SlotHolder075.Apply(BarBtnStkEkleHosGeldin, 
                                    CType(CInt(CUInt(If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(3560), ExportContext.ButtonKind), 
                                    CType(EmbeddedData.ReadInt32(3564), ExportContext.IconKind)), 1, 0)) > 
                                    CUInt(EmbeddedData.ReadInt32(3568))), DevExpress.XtraBars.BarItemVisibility))
            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                lastError = ex
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(22147), CType(EmbeddedData.ReadInt32(3572), MsgBoxStyle), SessionSettings.Value)
                DialogHost.EndSession()
                SharedInstanceHolder121.Reset()

            End Try
        Catch outerEx As Exception
            ErrorReporter.HandleFormError(outerEx, Me, lastError)
            Throw
        End Try
    End Sub

    Private Sub OpenBankListItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As BankListForm = Nothing
        Try
            If Global.AccessChecker.HasAccess(Me.Name, ResourceStrings2.GetString2(22178), 
                            ResourceStrings2.GetString2(22241), EmbeddedData.ReadInt32(3576) <> 0) Then Exit Sub
            frm = New BankListForm()
            ZoomLevels.SetMdiParent(frm, Me)
            SharedHolder107.Show(frm)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub

    Private Sub OpenDashboardItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As DashboardForm = Nothing
        Try
            If Global.AccessChecker.HasAccess(Me.Name, ResourceStrings2.GetString2(22260), 
                            ResourceStrings2.GetString2(21800), EmbeddedData.ReadInt32(3580) <> 0) Then Exit Sub
            frm = New DashboardForm(CType(EmbeddedData.ReadInt32(3584), DashboardForm.LoadMode))
            ZoomLevels.SetMdiParent(frm, Me)
            SharedHolder107.Show(frm)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub

    Private Sub OpenExtraInfoItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As ExtraInfoForm = Nothing
        Try
            If Global.AccessChecker.HasAccess(Me.Name, ResourceStrings2.GetString2(22295), 
                            ResourceStrings2.GetString2(22332), EmbeddedData.ReadInt32(3588) <> 0) Then Exit Sub
            frm = New ExtraInfoForm()
            ZoomLevels.SetMdiParent(frm, Me)
            SharedHolder107.Show(frm)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub

    Private Sub OpenNotesItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As NotesForm = Nothing
        Try
            If Global.AccessChecker.HasAccess(Me.Name, ResourceStrings2.GetString2(8476), 
                            ResourceStrings2.GetString2(22363), EmbeddedData.ReadInt32(3592) <> 0) Then Exit Sub
            frm = New NotesForm()
            ZoomLevels.SetMdiParent(frm, Me)
            SharedHolder107.Show(frm)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub

    Private Sub OpenCorrespondenceItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As CorrespondenceForm = Nothing
        Try
            If Global.AccessChecker.HasAccess(Me.Name, ResourceStrings2.GetString2(8716), 
                            ResourceStrings2.GetString2(22384), EmbeddedData.ReadInt32(3596) <> 0) Then Exit Sub
            frm = New CorrespondenceForm()
            ZoomLevels.SetMdiParent(frm, Me)
            SharedHolder107.Show(frm)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub


End Class
