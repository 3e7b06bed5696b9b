Partial Public NotInheritable Class ActiveItemsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ValidateAndImport(sender As Object, e As EventArgs)
        If If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(140724), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(140728), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(140732) Then
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(489502), CType(EmbeddedData.ReadInt32(140736), MsgBoxStyle), SessionSettings.Value)
            Exit Sub
        End If
        Dim inp_COLu As Integer = EmbeddedData.ReadInt32(140740)
        Dim ind_CPSXu As Integer = EmbeddedData.ReadInt32(140744)
        Dim emp_CPSXu As Integer = EmbeddedData.ReadInt32(140748)
        Dim arcCPSX As Integer = EmbeddedData.ReadInt32(140752)
        Dim Col_CP_NCUu As Integer = EmbeddedData.ReadInt32(140756)
        Dim Col_CP_NCCu As Integer = EmbeddedData.ReadInt32(140760)
        Dim Col_CP_MTCu As Integer = EmbeddedData.ReadInt32(140764)
        Dim Col_CP_BHYTu As Integer = EmbeddedData.ReadInt32(140768)
        Dim Col_CP_CDu As Integer = EmbeddedData.ReadInt32(140772)
        Dim Col_CP_KHCu As Integer = EmbeddedData.ReadInt32(140776)
        Dim Col_CP_KHu As Integer = EmbeddedData.ReadInt32(140780)
        Dim Col_CP_SCMu As Integer = EmbeddedData.ReadInt32(140784)
        Dim Col_CP_NVu As Integer = EmbeddedData.ReadInt32(140788)
        Dim Col_CP_BHDu As Integer = EmbeddedData.ReadInt32(140792)
        If SharedHolder048.Compare(ReaderHost.GetText(Ma_CT), "", EmbeddedData.ReadInt32(140796) <> 0) = EmbeddedData.ReadInt32(140800) Then
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(489579), CType(EmbeddedData.ReadInt32(140804), MsgBoxStyle), SessionSettings.Value)
            Exit Sub
        End If
        If SharedHolder048.Compare(ReaderHost.GetText(Ten_CT), "", EmbeddedData.ReadInt32(140808) <> 0) = EmbeddedData.ReadInt32(140812) Then
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(489636), CType(EmbeddedData.ReadInt32(140816), MsgBoxStyle), SessionSettings.Value)
            Exit Sub
        End If
        Dim slno As DataTable = AppStartup.QueryTable(DefaultHolder55.ToText(InstanceHolder162.Concat(NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(489707), SharedHolder151.ToText(TypeHolder78.Replace(ReaderHost.GetText(Ma_CT), ResourceStrings2.GetString2(35428), ""))), ResourceStrings2.GetString2(35428)), SharedHolder051.Map(If(_currentRoleId = EmbeddedData.ReadInt32(140820), 1, 0) = EmbeddedData.ReadInt32(140824), NickelHolder.Concat(ResourceStrings2.GetString2(402478), InstanceHolder02.ToText(_currentRoleId)), ""))), CType(EmbeddedData.ReadInt32(140828), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(140832))
        If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(slno)) = EmbeddedData.ReadInt32(140836) Then
            Dim bb3 As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Concat(ReaderHost.GetText(Ma_CT), ResourceStrings2.GetString2(489788)), CType(EmbeddedData.ReadInt32(140840), MsgBoxStyle), SessionSettings.Value)
        Else
            Dim Ka As Integer = EmbeddedData.ReadInt32(140844)
            Dim nums As Integer = RowCounter.GetRowCount(dgv1) - EmbeddedData.ReadInt32(140848)
            Dim value1 As String
            Dim t10 As Integer
            For t10 = Ka To nums Step EmbeddedData.ReadInt32(141692)
                value1 = PhotoHolder080.ToText(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489164)))
                If SharedHolder048.Compare(value1, ResourceStrings2.GetString2(200727), EmbeddedData.ReadInt32(140852) <> 0) = EmbeddedData.ReadInt32(140856) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(140860) <> 0, EmbeddedData.ReadInt32(140864) <> 0) Then
                        inp_COLu = EmbeddedData.ReadInt32(140868)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(140872) <> 0, EmbeddedData.ReadInt32(140876) <> 0) Then
                        inp_COLu = inp_COLu + EmbeddedData.ReadInt32(140880)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(140884) <> 0, EmbeddedData.ReadInt32(140888) <> 0) Then
                        inp_COLu = inp_COLu + EmbeddedData.ReadInt32(140892)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((inp_COLu = EmbeddedData.ReadInt32(140896)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(140900) <> 0, EmbeddedData.ReadInt32(140904) <> 0))) Then
                        inp_COLu = EmbeddedData.ReadInt32(140908)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(200694), EmbeddedData.ReadInt32(140912) <> 0) = EmbeddedData.ReadInt32(140916) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(140920) <> 0, EmbeddedData.ReadInt32(140924) <> 0) Then
                        ind_CPSXu = EmbeddedData.ReadInt32(140928)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(140932) <> 0, EmbeddedData.ReadInt32(140936) <> 0) Then
                        ind_CPSXu = ind_CPSXu + EmbeddedData.ReadInt32(140940)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(140944) <> 0, EmbeddedData.ReadInt32(140948) <> 0) Then
                        ind_CPSXu = ind_CPSXu + EmbeddedData.ReadInt32(140952)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((ind_CPSXu = EmbeddedData.ReadInt32(140956)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(140960) <> 0, EmbeddedData.ReadInt32(140964) <> 0))) Then
                        ind_CPSXu = EmbeddedData.ReadInt32(140968)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(200748), EmbeddedData.ReadInt32(140972) <> 0) = EmbeddedData.ReadInt32(140976) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(140980) <> 0, EmbeddedData.ReadInt32(140984) <> 0) Then
                        emp_CPSXu = EmbeddedData.ReadInt32(140988)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(140992) <> 0, EmbeddedData.ReadInt32(140996) <> 0) Then
                        emp_CPSXu = emp_CPSXu + EmbeddedData.ReadInt32(141000)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141004) <> 0, EmbeddedData.ReadInt32(141008) <> 0) Then
                        emp_CPSXu = emp_CPSXu + EmbeddedData.ReadInt32(141012)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((emp_CPSXu = EmbeddedData.ReadInt32(141016)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141020) <> 0, EmbeddedData.ReadInt32(141024) <> 0))) Then
                        emp_CPSXu = EmbeddedData.ReadInt32(141028)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(200765), EmbeddedData.ReadInt32(141032) <> 0) = EmbeddedData.ReadInt32(141036) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141040) <> 0, EmbeddedData.ReadInt32(141044) <> 0) Then
                        arcCPSX = EmbeddedData.ReadInt32(141048)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141052) <> 0, EmbeddedData.ReadInt32(141056) <> 0) Then
                        arcCPSX = arcCPSX + EmbeddedData.ReadInt32(141060)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141064) <> 0, EmbeddedData.ReadInt32(141068) <> 0) Then
                        arcCPSX = arcCPSX + EmbeddedData.ReadInt32(141072)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((arcCPSX = EmbeddedData.ReadInt32(141076)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141080) <> 0, EmbeddedData.ReadInt32(141084) <> 0))) Then
                        arcCPSX = EmbeddedData.ReadInt32(141088)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(131672), EmbeddedData.ReadInt32(141092) <> 0) = EmbeddedData.ReadInt32(141096) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141100) <> 0, EmbeddedData.ReadInt32(141104) <> 0) Then
                        Col_CP_NCUu = EmbeddedData.ReadInt32(141108)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141112) <> 0, EmbeddedData.ReadInt32(141116) <> 0) Then
                        Col_CP_NCUu = Col_CP_NCUu + EmbeddedData.ReadInt32(141120)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141124) <> 0, EmbeddedData.ReadInt32(141128) <> 0) Then
                        Col_CP_NCUu = Col_CP_NCUu + EmbeddedData.ReadInt32(141132)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_NCUu = EmbeddedData.ReadInt32(141136)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141140) <> 0, EmbeddedData.ReadInt32(141144) <> 0))) Then
                        Col_CP_NCUu = EmbeddedData.ReadInt32(141148)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(131790), EmbeddedData.ReadInt32(141152) <> 0) = EmbeddedData.ReadInt32(141156) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141160) <> 0, EmbeddedData.ReadInt32(141164) <> 0) Then
                        Col_CP_NCCu = EmbeddedData.ReadInt32(141168)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141172) <> 0, EmbeddedData.ReadInt32(141176) <> 0) Then
                        Col_CP_NCCu = Col_CP_NCCu + EmbeddedData.ReadInt32(141180)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141184) <> 0, EmbeddedData.ReadInt32(141188) <> 0) Then
                        Col_CP_NCCu = Col_CP_NCCu + EmbeddedData.ReadInt32(141192)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_NCCu = EmbeddedData.ReadInt32(141196)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141200) <> 0, EmbeddedData.ReadInt32(141204) <> 0))) Then
                        Col_CP_NCCu = EmbeddedData.ReadInt32(141208)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(200780), EmbeddedData.ReadInt32(141212) <> 0) = EmbeddedData.ReadInt32(141216) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141220) <> 0, EmbeddedData.ReadInt32(141224) <> 0) Then
                        Col_CP_MTCu = EmbeddedData.ReadInt32(141228)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141232) <> 0, EmbeddedData.ReadInt32(141236) <> 0) Then
                        Col_CP_MTCu = Col_CP_MTCu + EmbeddedData.ReadInt32(141240)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141244) <> 0, EmbeddedData.ReadInt32(141248) <> 0) Then
                        Col_CP_MTCu = Col_CP_MTCu + EmbeddedData.ReadInt32(141252)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_MTCu = EmbeddedData.ReadInt32(141256)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141260) <> 0, EmbeddedData.ReadInt32(141264) <> 0))) Then
                        Col_CP_MTCu = EmbeddedData.ReadInt32(141268)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(200789), EmbeddedData.ReadInt32(141272) <> 0) = EmbeddedData.ReadInt32(141276) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141280) <> 0, EmbeddedData.ReadInt32(141284) <> 0) Then
                        Col_CP_BHYTu = EmbeddedData.ReadInt32(141288)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141292) <> 0, EmbeddedData.ReadInt32(141296) <> 0) Then
                        Col_CP_BHYTu = Col_CP_BHYTu + EmbeddedData.ReadInt32(141300)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141304) <> 0, EmbeddedData.ReadInt32(141308) <> 0) Then
                        Col_CP_BHYTu = Col_CP_BHYTu + EmbeddedData.ReadInt32(141312)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_BHYTu = EmbeddedData.ReadInt32(141316)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141320) <> 0, EmbeddedData.ReadInt32(141324) <> 0))) Then
                        Col_CP_BHYTu = EmbeddedData.ReadInt32(141328)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(130095), EmbeddedData.ReadInt32(141332) <> 0) = EmbeddedData.ReadInt32(141336) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141340) <> 0, EmbeddedData.ReadInt32(141344) <> 0) Then
                        Col_CP_CDu = EmbeddedData.ReadInt32(141348)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141352) <> 0, EmbeddedData.ReadInt32(141356) <> 0) Then
                        Col_CP_CDu = Col_CP_CDu + EmbeddedData.ReadInt32(141360)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141364) <> 0, EmbeddedData.ReadInt32(141368) <> 0) Then
                        Col_CP_CDu = Col_CP_CDu + EmbeddedData.ReadInt32(141372)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_CDu = EmbeddedData.ReadInt32(141376)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141380) <> 0, EmbeddedData.ReadInt32(141384) <> 0))) Then
                        Col_CP_CDu = EmbeddedData.ReadInt32(141388)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(131812), EmbeddedData.ReadInt32(141392) <> 0) = EmbeddedData.ReadInt32(141396) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141400) <> 0, EmbeddedData.ReadInt32(141404) <> 0) Then
                        Col_CP_KHCu = EmbeddedData.ReadInt32(141408)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141412) <> 0, EmbeddedData.ReadInt32(141416) <> 0) Then
                        Col_CP_KHCu = Col_CP_KHCu + EmbeddedData.ReadInt32(141420)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141424) <> 0, EmbeddedData.ReadInt32(141428) <> 0) Then
                        Col_CP_KHCu = Col_CP_KHCu + EmbeddedData.ReadInt32(141432)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_KHCu = EmbeddedData.ReadInt32(141436)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141440) <> 0, EmbeddedData.ReadInt32(141444) <> 0))) Then
                        Col_CP_KHCu = EmbeddedData.ReadInt32(141448)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(132018), EmbeddedData.ReadInt32(141452) <> 0) = EmbeddedData.ReadInt32(141456) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141460) <> 0, EmbeddedData.ReadInt32(141464) <> 0) Then
                        Col_CP_KHu = EmbeddedData.ReadInt32(141468)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141472) <> 0, EmbeddedData.ReadInt32(141476) <> 0) Then
                        Col_CP_KHu = Col_CP_KHu + EmbeddedData.ReadInt32(141480)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141484) <> 0, EmbeddedData.ReadInt32(141488) <> 0) Then
                        Col_CP_KHu = Col_CP_KHu + EmbeddedData.ReadInt32(141492)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_KHu = EmbeddedData.ReadInt32(141496)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141500) <> 0, EmbeddedData.ReadInt32(141504) <> 0))) Then
                        Col_CP_KHu = EmbeddedData.ReadInt32(141508)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(131827), EmbeddedData.ReadInt32(141512) <> 0) = EmbeddedData.ReadInt32(141516) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141520) <> 0, EmbeddedData.ReadInt32(141524) <> 0) Then
                        Col_CP_SCMu = EmbeddedData.ReadInt32(141528)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141532) <> 0, EmbeddedData.ReadInt32(141536) <> 0) Then
                        Col_CP_SCMu = Col_CP_SCMu + EmbeddedData.ReadInt32(141540)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141544) <> 0, EmbeddedData.ReadInt32(141548) <> 0) Then
                        Col_CP_SCMu = Col_CP_SCMu + EmbeddedData.ReadInt32(141552)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_SCMu = EmbeddedData.ReadInt32(141556)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141560) <> 0, EmbeddedData.ReadInt32(141564) <> 0))) Then
                        Col_CP_SCMu = EmbeddedData.ReadInt32(141568)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(131838), EmbeddedData.ReadInt32(141572) <> 0) = EmbeddedData.ReadInt32(141576) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141580) <> 0, EmbeddedData.ReadInt32(141584) <> 0) Then
                        Col_CP_NVu = EmbeddedData.ReadInt32(141588)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141592) <> 0, EmbeddedData.ReadInt32(141596) <> 0) Then
                        Col_CP_NVu = Col_CP_NVu + EmbeddedData.ReadInt32(141600)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141604) <> 0, EmbeddedData.ReadInt32(141608) <> 0) Then
                        Col_CP_NVu = Col_CP_NVu + EmbeddedData.ReadInt32(141612)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_NVu = EmbeddedData.ReadInt32(141616)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141620) <> 0, EmbeddedData.ReadInt32(141624) <> 0))) Then
                        Col_CP_NVu = EmbeddedData.ReadInt32(141628)
                    End If
                ElseIf SharedHolder048.Compare(value1, ResourceStrings2.GetString2(200800), EmbeddedData.ReadInt32(141632) <> 0) = EmbeddedData.ReadInt32(141636) Then
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489222)), EmbeddedData.ReadInt32(141640) <> 0, EmbeddedData.ReadInt32(141644) <> 0) Then
                        Col_CP_BHDu = EmbeddedData.ReadInt32(141648)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(141652) <> 0, EmbeddedData.ReadInt32(141656) <> 0) Then
                        Col_CP_BHDu = Col_CP_BHDu + EmbeddedData.ReadInt32(141660)
                    End If
                    If PopoverHost.Check(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489256)), EmbeddedData.ReadInt32(141664) <> 0, EmbeddedData.ReadInt32(141668) <> 0) Then
                        Col_CP_BHDu = Col_CP_BHDu + EmbeddedData.ReadInt32(141672)
                    End If
                    If PhotoHolder073.ToFlag(SharedHolder792.Combine((Col_CP_BHDu = EmbeddedData.ReadInt32(141676)), Hazel.CompareValues(NettleHolder.GetCellValue(dgv1, t10, ResourceStrings2.GetString2(489211)), EmbeddedData.ReadInt32(141680) <> 0, EmbeddedData.ReadInt32(141684) <> 0))) Then
                        Col_CP_BHDu = EmbeddedData.ReadInt32(141688)
                    End If
                End If
            Next
            If SharedHolder97.IsChecked(rieng) Then
                arcCPSX = EmbeddedData.ReadInt32(141696)
                emp_CPSXu = EmbeddedData.ReadInt32(141700)
                Col_CP_NCUu = EmbeddedData.ReadInt32(141704)
                Col_CP_NCCu = EmbeddedData.ReadInt32(141708)
                Col_CP_MTCu = EmbeddedData.ReadInt32(141712)
                Col_CP_BHYTu = EmbeddedData.ReadInt32(141716)
                Col_CP_CDu = EmbeddedData.ReadInt32(141720)
                Col_CP_KHCu = EmbeddedData.ReadInt32(141724)
                Col_CP_KHu = EmbeddedData.ReadInt32(141728)
                Col_CP_SCMu = EmbeddedData.ReadInt32(141732)
                Col_CP_NVu = EmbeddedData.ReadInt32(141736)
                Col_CP_BHDu = EmbeddedData.ReadInt32(141740)
                ind_CPSXu = EmbeddedData.ReadInt32(141744)
                inp_COLu = EmbeddedData.ReadInt32(141748)
            End If
            Dim message_err1 As Object = InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(489845), InstanceHolder02.ToText(_currentRoleId)), ResourceStrings2.GetString2(361012)), ResourceStrings2.GetString2(489938)), SharedHolder051.Map(SharedHolder97.IsChecked(chk_loai), ResourceStrings2.GetString2(21258), ResourceStrings2.GetString2(21255))),
                ResourceStrings2.GetString2(489993)),
                SharedHolder151.ToText(TypeHolder78.Replace(ReaderHost.GetText(Ma_CT), ResourceStrings2.GetString2(35428), ""))),
                ResourceStrings2.GetString2(490020)),
                SharedHolder151.ToText(TypeHolder78.Replace(ReaderHost.GetText(Ten_CT), ResourceStrings2.GetString2(35428), ""))),
                ResourceStrings2.GetString2(490053)),
                MetricsCounters.GetValue(rieng)),
                ResourceStrings2.GetString2(490084)),
                MetricsCounters.GetValue(chk_nhom)),
                ResourceStrings2.GetString2(490125)),
                MetricsCounters.GetValue(chk_kieu)),
                ResourceStrings2.GetString2(490146)),
                inp_COLu),
                ResourceStrings2.GetString2(490179)),
                ind_CPSXu),
                ResourceStrings2.GetString2(490224)),
                emp_CPSXu),
                ResourceStrings2.GetString2(490253))
            Dim message_err2 As Object = InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(
                message_err1, arcCPSX),
                ResourceStrings2.GetString2(490280)),
                Col_CP_NCUu),
                ResourceStrings2.GetString2(490305)),
                Col_CP_MTCu),
                ResourceStrings2.GetString2(490326)),
                Col_CP_NCCu),
                ResourceStrings2.GetString2(490353)),
                Col_CP_BHYTu),
                ResourceStrings2.GetString2(490376)),
                Col_CP_CDu),
                ResourceStrings2.GetString2(490411)),
                Col_CP_KHCu),
                ResourceStrings2.GetString2(490438)),
                Col_CP_KHu),
                ResourceStrings2.GetString2(490467)),
                Col_CP_SCMu),
                ResourceStrings2.GetString2(490490)),
                Col_CP_NVu),
                ResourceStrings2.GetString2(490515)),
                Col_CP_BHDu),
                ResourceStrings2.GetString2(185115)),
                _currentRoleId),
                ResourceStrings2.GetString2(490544)),
                ResourceStrings2.GetString2(490555)),
                ResourceStrings2.GetString2(490985)),
                SharedHolder151.ToText(TypeHolder78.Replace(ReaderHost.GetText(Ma_CT), ResourceStrings2.GetString2(35428), ""))),
                ResourceStrings2.GetString2(40244)),
                SharedHolder151.ToText(TypeHolder78.Replace(ReaderHost.GetText(Ten_CT), ResourceStrings2.GetString2(35428), ""))),
                ResourceStrings2.GetString2(40244)),
                MetricsCounters.GetValue(rieng))
            Dim message_err As String = DefaultHolder55.ToText(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                message_err2, ResourceStrings2.GetString2(62809)),
                inp_COLu),
                ResourceStrings2.GetString2(36914)),
                ind_CPSXu),
                ResourceStrings2.GetString2(36914)),
                emp_CPSXu),
                ResourceStrings2.GetString2(36914)),
                arcCPSX),
                ResourceStrings2.GetString2(36914)),
                Col_CP_NCUu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_NCCu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_MTCu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_BHYTu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_CDu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_KHCu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_KHu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_SCMu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_NVu),
                ResourceStrings2.GetString2(36914)),
                Col_CP_BHDu),
                ResourceStrings2.GetString2(36914)),
                MetricsCounters.GetValue(chk_nhom)),
                ResourceStrings2.GetString2(36914)),
                MetricsCounters.GetValue(chk_kieu)),
                ResourceStrings2.GetString2(490990)))
            Dim exec_tienzzz As Integer = AppStartup.ExecuteCommand(message_err, CType(EmbeddedData.ReadInt32(141752), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(141756), "", Nothing, "", DefaultOptions.Value)
            If exec_tienzzz < EmbeddedData.ReadInt32(141760) Then
                Dim dif As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(141764), MsgBoxStyle), SessionSettings.Value)
            Else
                SharedInstanceHolder053.SetDialogResult(Me, CType(EmbeddedData.ReadInt32(141768), System.Windows.Forms.DialogResult))
                SharedHolder042.CloseForm(Me)
            End If
        End If
    End Sub

End Class
