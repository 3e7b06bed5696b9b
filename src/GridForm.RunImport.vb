Partial Public NotInheritable Class GridForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub RunImport(ByVal sender As Object, ByVal e As EventArgs)
        Dim statusText As String = Nothing
        Dim result As Integer
        Dim stockSql As String() = Nothing, extraSql As String() = Nothing, postingSql As String() = Nothing
        Dim rowIndex As Integer
        Dim roundedValue2 As Decimal
        Dim textValue3 As String = Nothing
        Dim roundedValue1 As Decimal
        Dim textValue1 As String = Nothing, textValue5 As String = Nothing
        Dim roundedValue3 As Decimal
        Dim textValue6 As String = Nothing, textValue2 As String = Nothing, textValue4 As String = Nothing
        Dim removeIndex As Integer
        Try
            stockSql = StringArrayFactory.CreateArray(RowCounter.Apply(StockGridView) + EmbeddedData.ReadInt32(24276))
            postingSql = StringArrayFactory.CreateArray(RowCounter.Apply(StockGridView) + EmbeddedData.ReadInt32(24280))
            extraSql = StringArrayFactory.CreateArray(RowCounter.Apply(StockGridView) + EmbeddedData.ReadInt32(24284))
            Dim args As Object()
            Dim flag As Boolean = PopoverHost.Run(SharedHolder32.Apply(BranchLookUp), "", EmbeddedData.ReadInt32(24288) <> 0)
            If flag Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(120727), EmbeddedData.ReadInt32(24292), SessionSettings.Value)
                FjordHolder.Apply(BranchLookUp)
            Else
                flag = MessageBoxHelper.ShowMessage(TextFormatter.Run(StringTable.GetString(120822), TypeHolder78.Apply(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(36914), StringTable.GetString(120885)), StringTable.GetString(120896)), EmbeddedData.ReadInt32(24296), SessionSettings.Value) = EmbeddedData.ReadInt32(24300)
                If Not flag Then
                    For rowIndex = EmbeddedData.ReadInt32(24304) To RowCounter.Apply(StockGridView) - EmbeddedData.ReadInt32(24308) Step EmbeddedData.ReadInt32(24612)
                        flag = PopoverHost.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(112392)), EmbeddedData.ReadInt32(24312) <> 0, EmbeddedData.ReadInt32(24316) <> 0)
                        If flag Then
                            Dim mathType1 As Type = ColumnTypeCatalog.Run(MathTypeHandles.TypeHandleOfMath())
                            Dim methodName1 As String = StringTable.GetString(121342)
                            args = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(24320))
                            args(EmbeddedData.ReadInt32(24324)) = ObjectIdentityProvider.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113145)))
                            args(EmbeddedData.ReadInt32(24328)) = EmbeddedData.ReadInt32(24332)
                            roundedValue1 = SharedHolder812.Run(InstanceHolder101.Run(Nothing, mathType1, methodName1, args, Nothing, Nothing, DefaultBinder.Value))
                            Dim mathType2 As Type = ColumnTypeCatalog.Run(MathTypeHandles.TypeHandleOfMath())
                            Dim methodName2 As String = StringTable.GetString(121342)
                            args = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(24336))
                            args(EmbeddedData.ReadInt32(24340)) = ObjectIdentityProvider.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(109572)))
                            args(EmbeddedData.ReadInt32(24344)) = EmbeddedData.ReadInt32(24348)
                            roundedValue2 = SharedHolder812.Run(InstanceHolder101.Run(Nothing, mathType2, methodName2, args, Nothing, Nothing, DefaultBinder.Value))
                            Dim mathType3 As Type = ColumnTypeCatalog.Run(MathTypeHandles.TypeHandleOfMath())
                            Dim methodName3 As String = StringTable.GetString(121342)
                            args = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(24352))
                            args(EmbeddedData.ReadInt32(24356)) = ObjectIdentityProvider.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113393)))
                            args(EmbeddedData.ReadInt32(24360)) = EmbeddedData.ReadInt32(24364)
                            roundedValue3 = SharedHolder812.Run(InstanceHolder101.Run(Nothing, mathType3, methodName3, args, Nothing, Nothing, DefaultBinder.Value))

                            flag = If(SharedHolder048.Run(PhotoHolder080.Apply(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113236))), "", EmbeddedData.ReadInt32(24368) <> 0) = EmbeddedData.ReadInt32(24372), 1, 0) = EmbeddedData.ReadInt32(24376)
                            If flag Then
                                textValue1 = TextFormatter.Run(StringTable.GetString(35428), AccessFlags.Transform(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113236))), StringTable.GetString(35428))
                            Else
                                textValue1 = StringTable.GetString(35431)
                            End If
                            flag = If(SharedHolder048.Run(PhotoHolder080.Apply(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(85152))), "", EmbeddedData.ReadInt32(24380) <> 0) = EmbeddedData.ReadInt32(24384), 1, 0) = EmbeddedData.ReadInt32(24388)
                            If flag Then
                                textValue2 = TextFormatter.Run(StringTable.GetString(35428), AccessFlags.Transform(SharedHolder021.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(85152)), StringTable.GetString(19945))), StringTable.GetString(35428))
                            Else
                                textValue2 = StringTable.GetString(35431)
                            End If
                            flag = If(SharedHolder048.Run(PhotoHolder080.Apply(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113499))), "", EmbeddedData.ReadInt32(24392) <> 0) = EmbeddedData.ReadInt32(24396), 1, 0) = EmbeddedData.ReadInt32(24400)
                            If flag Then
                                textValue3 = TextFormatter.Run(StringTable.GetString(35428), AccessFlags.Transform(SharedHolder021.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113499)), StringTable.GetString(19945))), StringTable.GetString(35428))
                            Else
                                textValue3 = StringTable.GetString(35431)
                            End If
                            flag = If(SharedHolder048.Run(PhotoHolder080.Apply(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113209))), "", EmbeddedData.ReadInt32(24404) <> 0) = EmbeddedData.ReadInt32(24408), 1, 0) = EmbeddedData.ReadInt32(24412)
                            If flag Then
                                textValue4 = TextFormatter.Run(StringTable.GetString(35428), AccessFlags.Transform(SharedHolder021.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113209)), StringTable.GetString(19945))), StringTable.GetString(35428))
                            Else
                                textValue4 = StringTable.GetString(35431)
                            End If
                            flag = If(SharedHolder048.Run(PhotoHolder080.Apply(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113292))), "", EmbeddedData.ReadInt32(24416) <> 0) = EmbeddedData.ReadInt32(24420), 1, 0) = EmbeddedData.ReadInt32(24424)
                            If flag Then
                                textValue5 = TextFormatter.Run(StringTable.GetString(35428), AccessFlags.Transform(SharedHolder021.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113292)), StringTable.GetString(19945))), StringTable.GetString(35428))
                            Else
                                textValue5 = StringTable.GetString(35431)
                            End If
                            flag = If(SharedHolder048.Run(PhotoHolder080.Apply(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113549))), "", EmbeddedData.ReadInt32(24428) <> 0) = EmbeddedData.ReadInt32(24432), 1, 0) = EmbeddedData.ReadInt32(24436)
                            If flag Then
                                textValue6 = TextFormatter.Run(StringTable.GetString(35428), AccessFlags.Transform(SharedHolder021.Run(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113549)), StringTable.GetString(19945))), StringTable.GetString(35428))
                            Else
                                textValue6 = StringTable.GetString(35431)
                            End If

                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121353), EmbeddedData.ReadInt32(24440))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24444) <> 0) = EmbeddedData.ReadInt32(24448), 1, 0) = EmbeddedData.ReadInt32(24452), StringTable.GetString(36914), ""), StringTable.GetString(121386)), TypeHolder78.Apply(SharedHolder072.Run(roundedValue1), StringTable.GetString(36914), StringTable.GetString(48356)))))
                            End If
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121421), EmbeddedData.ReadInt32(24456))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24460) <> 0) = EmbeddedData.ReadInt32(24464), 1, 0) = EmbeddedData.ReadInt32(24468), StringTable.GetString(36914), ""), StringTable.GetString(121460)), TypeHolder78.Apply(SharedHolder072.Run(roundedValue2), StringTable.GetString(36914), StringTable.GetString(48356)))))
                            End If
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121501), EmbeddedData.ReadInt32(24472))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24476) <> 0) = EmbeddedData.ReadInt32(24480), 1, 0) = EmbeddedData.ReadInt32(24484), StringTable.GetString(36914), ""), StringTable.GetString(121564)), TypeHolder78.Apply(SharedHolder072.Run(roundedValue3), StringTable.GetString(36914), StringTable.GetString(48356)))))
                            End If
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121589), EmbeddedData.ReadInt32(24488))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24492) <> 0) = EmbeddedData.ReadInt32(24496), 1, 0) = EmbeddedData.ReadInt32(24500), StringTable.GetString(36914), ""), StringTable.GetString(121630)), textValue2)))
                            End If
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121673), EmbeddedData.ReadInt32(24504))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24508) <> 0) = EmbeddedData.ReadInt32(24512), 1, 0) = EmbeddedData.ReadInt32(24516), StringTable.GetString(36914), ""), StringTable.GetString(121728)), textValue3)))
                            End If
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121785), EmbeddedData.ReadInt32(24520))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24524) <> 0) = EmbeddedData.ReadInt32(24528), 1, 0) = EmbeddedData.ReadInt32(24532), StringTable.GetString(36914), ""), StringTable.GetString(121828)), textValue6)))
                            End If
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121859), EmbeddedData.ReadInt32(24536))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24540) <> 0) = EmbeddedData.ReadInt32(24544), 1, 0) = EmbeddedData.ReadInt32(24548), StringTable.GetString(36914), ""), StringTable.GetString(121894)), textValue4)))
                            End If
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121933), EmbeddedData.ReadInt32(24552))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24556) <> 0) = EmbeddedData.ReadInt32(24560), 1, 0) = EmbeddedData.ReadInt32(24564), StringTable.GetString(36914), ""), StringTable.GetString(121956)), textValue1)))
                            End If
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(121983), EmbeddedData.ReadInt32(24568))
                            If flag Then
                                stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24572) <> 0) = EmbeddedData.ReadInt32(24576), 1, 0) = EmbeddedData.ReadInt32(24580), StringTable.GetString(36914), ""), StringTable.GetString(122014)), textValue5)))
                            End If
                            stockSql(rowIndex) = DefaultHolder55.Run(DecimalBoxer.Run(stockSql(rowIndex), InstanceHolder162.Run(InstanceHolder162.Run(InstanceHolder162.Run(SharedHolder051.Map(If(SharedHolder048.Run(stockSql(rowIndex), "", EmbeddedData.ReadInt32(24584) <> 0) = EmbeddedData.ReadInt32(24588), 1, 0) = EmbeddedData.ReadInt32(24592), StringTable.GetString(36914), ""), StringTable.GetString(122047)), AccessFlags.Transform(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113455)))), StringTable.GetString(35428))))
                            flag = SlotHolder011.Run(PhotoHolder080.Apply(SharedHolder32.Apply(BranchLookUp)), StringTable.GetString(122060), EmbeddedData.ReadInt32(24596))
                            If flag Then
                                postingSql(rowIndex) = DefaultHolder55.Run(InstanceHolder162.Run(InstanceHolder162.Run(InstanceHolder162.Run(StringTable.GetString(122097), SharedHolder051.Map(If(SharedHolder048.Run(PhotoHolder080.Apply(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113074))), "", EmbeddedData.ReadInt32(24600) <> 0) = EmbeddedData.ReadInt32(24604), 1, 0) = EmbeddedData.ReadInt32(24608), InstanceHolder162.Run(InstanceHolder162.Run(StringTable.GetString(35428), AccessFlags.Transform(NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(113074)))), StringTable.GetString(35428)), StringTable.GetString(35431))), StringTable.GetString(122180)), NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(16747))))
                            End If
                            stockSql(rowIndex) = DefaultHolder55.Run(InstanceHolder162.Run(NickelHolder.Run(NickelHolder.Run(StringTable.GetString(122209), stockSql(rowIndex)), StringTable.GetString(122264)), NettleHolder.Apply(StockGridView, rowIndex, StringTable.GetString(20649))))
                        End If
                    Next
                    result = AppStartup.ExecuteCommand("", EmbeddedData.ReadInt32(24616), "", EmbeddedData.ReadInt32(24620), "", Nothing, StringTable.GetString(122343), stockSql)
                    flag = result < EmbeddedData.ReadInt32(24624)
                    If flag Then
                        MessageBoxHelper.ShowMessage(StringTable.GetString(122364), EmbeddedData.ReadInt32(24628), SessionSettings.Value)
                    Else
                        result = AppStartup.ExecuteCommand("", EmbeddedData.ReadInt32(24632), "", EmbeddedData.ReadInt32(24636), "", Nothing, StringTable.GetString(122415), postingSql)
                        flag = result < EmbeddedData.ReadInt32(24640)
                        If flag Then
                            MessageBoxHelper.ShowMessage(StringTable.GetString(122436), EmbeddedData.ReadInt32(24644), SessionSettings.Value)
                        Else
                            result = AppStartup.ExecuteCommand(StringTable.GetString(122503), EmbeddedData.ReadInt32(24648), "", EmbeddedData.ReadInt32(24652), "", Nothing, "", DefaultOptions.Value)
                            flag = result < EmbeddedData.ReadInt32(24656)
                            If flag Then
                                MessageBoxHelper.ShowMessage(StringTable.GetString(122911), EmbeddedData.ReadInt32(24660), SessionSettings.Value)
                            Else
                                For removeIndex = RowCounter.Apply(StockGridView) - EmbeddedData.ReadInt32(24664) To EmbeddedData.ReadInt32(24680) Step EmbeddedData.ReadInt32(24676)
                                    flag = PopoverHost.Run(NettleHolder.Apply(StockGridView, removeIndex, StringTable.GetString(112392)), EmbeddedData.ReadInt32(24668) <> 0, EmbeddedData.ReadInt32(24672) <> 0)
                                    If flag Then InstanceHolder183.Apply(StockGridView, removeIndex)
                                Next
                                MessageBoxHelper.ShowMessage(StringTable.GetString(122978), EmbeddedData.ReadInt32(24684), SessionSettings.Value)
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Dim state As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(24688))
            state(EmbeddedData.ReadInt32(24692)) = Me
            state(EmbeddedData.ReadInt32(24696)) = sender
            state(EmbeddedData.ReadInt32(24700)) = e
            state(EmbeddedData.ReadInt32(24704)) = statusText
            state(EmbeddedData.ReadInt32(24708)) = result
            state(EmbeddedData.ReadInt32(24712)) = stockSql
            state(EmbeddedData.ReadInt32(24716)) = extraSql
            state(EmbeddedData.ReadInt32(24720)) = postingSql
            state(EmbeddedData.ReadInt32(24724)) = rowIndex
            state(EmbeddedData.ReadInt32(24728)) = roundedValue2
            state(EmbeddedData.ReadInt32(24732)) = textValue3
            state(EmbeddedData.ReadInt32(24736)) = roundedValue1
            state(EmbeddedData.ReadInt32(24740)) = textValue1
            state(EmbeddedData.ReadInt32(24744)) = textValue5
            state(EmbeddedData.ReadInt32(24748)) = roundedValue3
            state(EmbeddedData.ReadInt32(24752)) = textValue6
            state(EmbeddedData.ReadInt32(24756)) = textValue2
            state(EmbeddedData.ReadInt32(24760)) = textValue4
            state(EmbeddedData.ReadInt32(24764)) = removeIndex
            ExceptionReporter.Report(ex, state)
            Throw
        End Try
    End Sub

End Class
