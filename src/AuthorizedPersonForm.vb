Imports DevExpress.XtraEditors.Mask

Partial Public NotInheritable Class AuthorizedPersonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub HandleFormLoad(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OnSaveClick(sender As Object, e As EventArgs)

        Dim SORGUSTR As String = ResourceStrings2.GetString2(357168)

        If TextEdit13.Text <> "" Then
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357219) & Replace(TextEdit13.Text, ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357238)
        End If
        If TextEdit14.Text <> "" Then
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357263) & Replace(TextEdit14.Text, ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357294)
        End If
        If TextEdit15.Text <> "" Then
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357331) & Replace(TextEdit15.Text, ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357356)
        End If
        If TextEdit16.Text <> "" Then
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357387) & Replace(Replace(TextEdit16.Text, ResourceStrings2.GetString2(96991), ""), ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357406)
        End If
        If TextEdit17.Text <> "" Then
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357431) & Replace(Replace(TextEdit17.Text, ResourceStrings2.GetString2(96991), ""), ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357446)
        End If


        Dim D As Integer = AppStartup.ExecuteCommand(SORGUSTR, EmbeddedData.ReadInt32(73688), "", EmbeddedData.ReadInt32(73692), "", Nothing, "", DefaultOptions.Value)

        If D < 1 Then MsgBox("Bir Hata Oluştu.Kayıt Yapılamadı", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Critical, SessionSettings.Value) : Exit Sub

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
End Class
