Partial Public NotInheritable Class PersonnelEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnLoadPhotoClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim acceptedValue As String = Nothing, inputValue As String = Nothing
        Dim affectedRows As Integer = 0
        Try
            ProtectedHolder37.Invoke(InputDialog, EmbeddedData.ReadInt32(99432) <> 0)
            SharedHolder116.Invoke(InputDialog, EmbeddedData.ReadInt32(99436) <> 0)
            SharedHolder67.Invoke(InputDialog, StringTable.GetString(374638))
            FeldsparHolder.Invoke(InputDialog, "")
            Dim answer As DialogResult = ProtectedHolder65.Invoke(InputDialog)
            inputValue = MaskHost.Invoke(InputDialog)
            If If(SharedHolder048.Run(inputValue, "", EmbeddedData.ReadInt32(99440) <> 0) = EmbeddedData.ReadInt32(99444), 1, 0) = EmbeddedData.ReadInt32(99448) Then
                acceptedValue = inputValue
                affectedRows = AppStartup.ExecuteCommand(NickelHolder.Run(StringTable.GetString(400923), InstanceHolder02.Run(_selectedId)), EmbeddedData.ReadInt32(99452), "", EmbeddedData.ReadInt32(99456), StringTable.GetString(184999), AccessFlags.ToBytes(inputValue, EmbeddedData.ReadInt32(99460) <> 0, StringTable.GetString(63057)), "", DefaultOptions.Value)
                HelpHost.Invoke(DetailGridView, ValueColumn, EmbeddedData.ReadInt32(99464), AccessFlags.ToBytes(inputValue, EmbeddedData.ReadInt32(99468) <> 0, StringTable.GetString(63057)))
            End If
        Catch ex As Exception
            ExceptionReporter.ReportError(ex, Me, sender, e, acceptedValue, inputValue, affectedRows)
            Throw
        End Try
    End Sub

    Private Sub OnDeletePhotoClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim affectedRows As Integer = 0
        Try
            If MessageBoxHelper.ShowMessage(StringTable.GetString(401022), EmbeddedData.ReadInt32(99472), SessionSettings.Value) = EmbeddedData.ReadInt32(99476) Then
            Else
                affectedRows = AppStartup.ExecuteCommand(NickelHolder.Run(StringTable.GetString(401091), InstanceHolder02.Run(_selectedId)), EmbeddedData.ReadInt32(99480), "", EmbeddedData.ReadInt32(99484), "", Nothing, "", DefaultOptions.Value)
                HelpHost.Invoke(DetailGridView, ValueColumn, EmbeddedData.ReadInt32(99488), DBNull.Value)
                TypeHolder134.Invoke(DeleteButton, EmbeddedData.ReadInt32(99492) <> 0)
            End If
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, sender, e, affectedRows)
            Throw
        End Try
    End Sub

    Private Sub OnLookupEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim resultTable As DataTable = Nothing
        Dim lookupEdit As DevExpress.XtraEditors.SearchLookUpEdit = Nothing
        Dim query As String = Nothing, selectedValue As String = Nothing
        Try
            lookupEdit = SearchLookUpEditCaster.[TryCast](sender)
            selectedValue = PhotoHolder080.Invoke(StreamPoolHost.Invoke(lookupEdit))
            query = TextFormatter.Run(StringTable.GetString(401186), selectedValue, StringTable.GetString(401334))
            resultTable = AppStartup.QueryTable(query, EmbeddedData.ReadInt32(99496), "", EmbeddedData.ReadInt32(99500))
            InstanceHolder453.Invoke(DetailLookUpEdit, resultTable)
            TargetHost.Invoke(DetailLookUpEdit, StringTable.GetString(263374))
            ColumnFormatSetter.Invoke(DetailLookUpEdit, StringTable.GetString(263325))
        Catch ex As Exception
            ExceptionReporter.ReportGridError(ex, Me, sender, e, resultTable, lookupEdit, query, selectedValue)
            Throw
        End Try
    End Sub
End Class
