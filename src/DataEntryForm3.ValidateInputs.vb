' Presents three resource-text choices through AppStartup.ExecuteCommand and turns the returned
' choice into a Boolean, with every size, index, threshold and result read from EmbeddedData.
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class DataEntryForm3
    Inherits XtraForm

    ''' <summary>
    ''' An exception is shown to the user and the function returns False.
    ''' </summary>
    Private Function ValidateInputs() As Boolean
        Try
            ' The array length and slot indexes all come from EmbeddedData, so an index beyond the
            ' length throws and ends in the Catch.
            Dim secenekler As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(9492))
            secenekler(EmbeddedData.ReadInt32(9496)) = ResourceStrings2.GetString2(44168)
            secenekler(EmbeddedData.ReadInt32(9500)) = ResourceStrings2.GetString2(44786)
            secenekler(EmbeddedData.ReadInt32(9504)) = ResourceStrings2.GetString2(46902)
            Dim secim As Integer = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(9508), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(9512), "", Nothing, ResourceStrings2.GetString2(47988), secenekler)
            ' A choice below this threshold shows a further message whose answer is not used.
            If secim < EmbeddedData.ReadInt32(9516) Then
                Dim sonsecim As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(48015), CType(EmbeddedData.ReadInt32(9520), MsgBoxStyle), SessionSettings.Value)
                ' Any nonzero stored value gives True and zero gives False.
                Return EmbeddedData.ReadInt32(9524) <> 0
            End If
            Return EmbeddedData.ReadInt32(9528) <> 0
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
            Return False
        End Try
    End Function

End Class
