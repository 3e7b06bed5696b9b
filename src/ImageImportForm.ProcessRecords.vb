Imports DevExpress.XtraEditors

Partial NotInheritable Class ImageImportForm
    Inherits XtraForm

    Private Function ProcessRecords(Optional e As Boolean = True) As Boolean
        Try
            If PopoverHost.Invoke(StreamPoolHost.Run(Me.ctrlridNhomKho), EmbeddedData.ReadInt32(88916), CBool(EmbeddedData.ReadInt32(88920))) Then
                Dim rs As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(5437), CType(EmbeddedData.ReadInt32(88924), MsgBoxStyle), SessionSettings.Value)
                FjordHolder.Run(Me.ctrlridNhomKho)
                Return False
            End If
            If SharedHolder1472.Invoke(PhotoHolder128.Run(Me.ctrlrdogridKho), Vortex.Invoke(StringTable.GetString(19924))) < EmbeddedData.ReadInt32(88928) Then
                Dim rs As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(380342), CType(EmbeddedData.ReadInt32(88932), MsgBoxStyle), SessionSettings.Value)
                FjordHolder.Run(Me.ctrlrdogridKho)
                Return False
            End If

            If SharedHolder048.Invoke(TypeHolder78.Run(ReaderHost.Run(Me.ctrlPhieuChuyenKho), StringTable.GetString(35428), ""), "", CBool(EmbeddedData.ReadInt32(88936))) = EmbeddedData.ReadInt32(88940) Then
                Dim rs As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(380413), CType(EmbeddedData.ReadInt32(88944), MsgBoxStyle), SessionSettings.Value)
                FjordHolder.Run(Me.ctrlPhieuChuyenKho)
                Return False
            End If

            If SharedHolder872.Invoke(FlyoutHost.Run(Me.amountEdit)) < TooltipStyles.Invoke(_balance) Then
                Dim rs As Integer = MessageBoxHelper.ShowMessage(TextFormatter.Invoke(StringTable.GetString(371578), DefaultHolder04.Invoke(_balance), StringTable.GetString(371645)), CType(EmbeddedData.ReadInt32(88948), MsgBoxStyle), SessionSettings.Value)
                If rs = EmbeddedData.ReadInt32(88952) Then
                    FjordHolder.Run(Me.amountEdit)
                    Return False
                End If
            End If

            Dim namOfdRow As String = TextFormatter.Invoke(StringTable.GetString(35428), AccessFlags.FormatValue(PhotoHolder128.Run(Me.ctrlrdogridKho), StringTable.GetString(19945)), StringTable.GetString(35428))
            Dim pcOfdRow As String = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Run(ReaderHost.Run(Me.ctrlPhieuChuyenKho), StringTable.GetString(35428), ""), StringTable.GetString(35428))
            Dim ButToanStk As String = DefaultHolder55.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(ReaderHost.Run(Me.referenceEdit), "", CBool(EmbeddedData.ReadInt32(88956))) = EmbeddedData.ReadInt32(88960), 1, 0) = EmbeddedData.ReadInt32(88964), TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Run(ReaderHost.Run(Me.referenceEdit), StringTable.GetString(35428), ""), StringTable.GetString(35428)), StringTable.GetString(35431)))
            Dim accuPOfdRow As String = DefaultHolder55.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(FlyoutHost.Run(Me.amountEdit), "", CBool(EmbeddedData.ReadInt32(88968))) = EmbeddedData.ReadInt32(88972), 1, 0) = EmbeddedData.ReadInt32(88976), TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Run(FlyoutHost.Run(Me.amountEdit), StringTable.GetString(36914), StringTable.GetString(48356)), StringTable.GetString(35428)), StringTable.GetString(35431)))
            Dim nhomGiaVonOfdRow As String = DefaultHolder55.Invoke(SharedHolder051.Map(SharedHolder97.Run(Me.costGroupEdit), StringTable.GetString(21258), StringTable.GetString(21255)))
            'ma nguoi dung
            Dim maNguoiDung As String = StringTable.GetString(35431)
            For Each row As Object In DuneHolder.Run(Me.detailView)
                If PhotoHolder073.Invoke(SharedHolder26.Invoke(InstanceHolder101.Invoke(row, Nothing, StringTable.GetString(371775), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(88980)), Nothing, Nothing, DefaultBinder.Value), StringTable.GetString(371782), CType(EmbeddedData.ReadInt32(88984), CompareMethod))) Then
                Else
                    If PhotoHolder073.Invoke(SharedHolder26.Invoke(InstanceHolder101.Invoke(row, Nothing, StringTable.GetString(371775), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(88988)), Nothing, Nothing, DefaultBinder.Value), StringTable.GetString(371795), CType(EmbeddedData.ReadInt32(88992), CompareMethod))) Then
                        Dim maNguoiDungText As String = PhotoHolder080.Run(InstanceHolder101.Invoke(row, Nothing, StringTable.GetString(371814), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(88996)), Nothing, Nothing, DefaultBinder.Value))
                        Dim strsplit() As Char = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(89000))
                        strsplit(EmbeddedData.ReadInt32(89004)) = ChrW(EmbeddedData.ReadInt32(89008))
                        maNguoiDungText = InstanceHolder773.Run(maNguoiDungText, strsplit)(EmbeddedData.ReadInt32(89012))
                        maNguoiDung = TypeHolder78.Run(maNguoiDungText, StringTable.GetString(35428), "")
                    End If
                End If
            Next

            'du lieu KIEM SO
            Dim dtNhanKiemTra As System.Data.DataTable = AppStartup.QueryTable(DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(StringTable.GetString(380490), InstanceHolder02.Invoke(_editMode)), StringTable.GetString(371914)), StreamPoolHost.Run(Me.ctrlridNhomKho)), StringTable.GetString(380585)), pcOfdRow), StringTable.GetString(371958)), namOfdRow)), CType(EmbeddedData.ReadInt32(89020), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(89024))

            'dem tong so dong chung tu kiem tra
            If PhotoHolder117.Run(SharedInstanceHolder062.Run(dtNhanKiemTra)) > EmbeddedData.ReadInt32(89028) Then
                MessageBoxHelper.ShowMessage(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(StreamPoolHost.Run(Me.ctrlridNhomKho), StringTable.GetString(371981)), ReaderHost.Run(Me.ctrlPhieuChuyenKho)), StringTable.GetString(380628)), StringTable.GetString(20604)), StringTable.GetString(372061)), CType(EmbeddedData.ReadInt32(89032), MsgBoxStyle), SessionSettings.Value)
                Return False
            End If

            'Lay SVTN Thanh CTU
            Dim SqlSoChungTu As String
            If _editMode < EmbeddedData.ReadInt32(89036) Then
                SqlSoChungTu = DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(StringTable.GetString(380681), StreamPoolHost.Run(Me.ctrlridNhomKho)), StringTable.GetString(36914)), namOfdRow), StringTable.GetString(36914)), pcOfdRow), StringTable.GetString(36914)), ButToanStk), StringTable.GetString(36914)), accuPOfdRow), StringTable.GetString(36914)), nhomGiaVonOfdRow), StringTable.GetString(36914)), SharedHolder051.Map(If(SharedHolder048.Invoke(ExportContext.AuthCredentials.LoginCredentials.UserName, "", CBool(EmbeddedData.ReadInt32(89040))) = EmbeddedData.ReadInt32(89044), 1, 0) = EmbeddedData.ReadInt32(89048), ExportContext.AuthCredentials.LoginCredentials.UserName, StringTable.GetString(35431))), StringTable.GetString(43269)))
            Else
                SqlSoChungTu = StringTable.GetString(380923) & nhomGiaVonOfdRow & StringTable.GetString(49274) & namOfdRow & StringTable.GetString(381016) & pcOfdRow & StringTable.GetString(49620) & ButToanStk & StringTable.GetString(381055) & accuPOfdRow & StringTable.GetString(49664) & maNguoiDung & StringTable.GetString(185115) & InstanceHolder02.Invoke(_editMode)
            End If
            Dim result1 As Integer = AppStartup.ExecuteCommand(SqlSoChungTu, CType(EmbeddedData.ReadInt32(89112), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(89116), "", Nothing, "", DefaultOptions.Value)
            If result1 < EmbeddedData.ReadInt32(89120) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(361978), CType(EmbeddedData.ReadInt32(89124), MsgBoxStyle), SessionSettings.Value)
                Return False
            End If
            If _editMode < EmbeddedData.ReadInt32(89128) Then _editMode = result1
            If AxleHolder.Run(Me.dtKiemSoChungTu) And SharedHolder97.Run(Me.dtKiemSoChungTu) Then
                Dim frm As New DataEntryForm2(EmbeddedData.ReadInt32(89132), StringTable.GetString(381076), InstanceHolder70.Convert2(StreamPoolHost.Run(Me.ctrlridNhomKho)), _editMode, NickelHolder.Invoke(InstanceHolder15.Invoke(PhotoHolder128.Run(Me.ctrlrdogridKho)), StringTable.GetString(381109)), PhotoHolder128.Run(Me.ctrlrdogridKho))
                Falcon.Run(frm)
            End If

            For Each row As Object In DuneHolder.Run(Me.detailView)
                If PhotoHolder073.Invoke(SharedHolder26.Invoke(InstanceHolder101.Invoke(row, Nothing, StringTable.GetString(371775), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(89136)), Nothing, Nothing, DefaultBinder.Value), StringTable.GetString(371782), CType(EmbeddedData.ReadInt32(89140), CompareMethod))) Then
                    'lay thang
                    Dim thangnamText As String = PhotoHolder080.Run(InstanceHolder101.Invoke(row, Nothing, StringTable.GetString(371775), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(89144)), Nothing, Nothing, DefaultBinder.Value))
                    Dim strsplit() As Char = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(89148))
                    strsplit(EmbeddedData.ReadInt32(89152)) = ChrW(EmbeddedData.ReadInt32(89156))
                    Dim tach() As String = InstanceHolder773.Run(thangnamText, strsplit)
                    Dim namText As String = FieldReader.Invoke(tach(EmbeddedData.ReadInt32(89160)), EmbeddedData.ReadInt32(89164), EmbeddedData.ReadInt32(89168))
                    'lay thang
                    Dim thangText As String = PhotoHolder080.Run(InstanceHolder101.Invoke(row, Nothing, StringTable.GetString(371775), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(89172)), Nothing, Nothing, DefaultBinder.Value))
                    strsplit = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(89176))
                    strsplit(EmbeddedData.ReadInt32(89180)) = ChrW(EmbeddedData.ReadInt32(89184))
                    Dim tachThang() As String = InstanceHolder773.Run(thangText, strsplit)
                    Dim thangTextNew As String = tachThang(EmbeddedData.ReadInt32(89188))
                    'Lay SVTN Thanh CTU
                    Dim SqlSoChungTu_nhap As String = StringTable.GetString(374256) & InstanceHolder02.Invoke(_editMode) & StringTable.GetString(374394) & namText & StringTable.GetString(381184) & FieldReader.Invoke(thangTextNew, EmbeddedData.ReadInt32(89220), EmbeddedData.ReadInt32(89224)) & StringTable.GetString(18070)
                    Dim result1_nhap As Integer = AppStartup.ExecuteCommand(SqlSoChungTu_nhap, ExportContext.AuthCredentials.Connection, "", EmbeddedData.ReadInt32(89232), StringTable.GetString(374426), AccessFlags.BuildParameter(row, CBool(EmbeddedData.ReadInt32(89236)), StringTable.GetString(63057), SharedHolder91.Invoke()), "", DefaultOptions.Value)
                    If result1_nhap < EmbeddedData.ReadInt32(89240) Then
                        Dim rs As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(374437), CType(EmbeddedData.ReadInt32(89244), MsgBoxStyle), SessionSettings.Value)
                        Return False
                    End If
                    If PhotoHolder073.Invoke(SharedHolder26.Invoke(InstanceHolder101.Invoke(row, Nothing, StringTable.GetString(371775), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(89248)), Nothing, Nothing, DefaultBinder.Value), StringTable.GetString(371795), CType(EmbeddedData.ReadInt32(89252), CompareMethod))) Then
                        result1 = AppStartup.ExecuteCommand(SharedHolder432.Invoke(StringTable.GetString(381199), InstanceHolder02.Invoke(result1_nhap), StringTable.GetString(185115), InstanceHolder02.Invoke(_editMode)), CType(EmbeddedData.ReadInt32(89256), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(89260), "", Nothing, "", DefaultOptions.Value)
                        If result1 < EmbeddedData.ReadInt32(89264) Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(374575), CType(EmbeddedData.ReadInt32(89268), MsgBoxStyle), SessionSettings.Value)
                            Return False
                        End If
                    End If

                End If
            Next

            SiteNoteSync.SyncWithMobileService(Me, Me._recordId, CBool(EmbeddedData.ReadInt32(89276)))
            Return CBool(EmbeddedData.ReadInt32(89280))
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
            Return CBool(EmbeddedData.ReadInt32(89284))
        End Try
    End Function
End Class
