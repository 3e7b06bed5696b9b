Imports DevExpress.XtraEditors.Mask

Partial Public NotInheritable Class AuthorizedPersonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TitleEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NationalIdEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MobileEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents VisaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents IbanEdit As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Declared without WithEvents, unlike the other editors, so no Handles clause can bind to this
    ''' editor's events; the save routine reads only its Text.
    ''' </summary>
    Friend AuthorizedNameEdit As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Closes without setting DialogResult to OK, so a caller that checks for OK treats this path
    ''' as not saved.
    ''' </summary>
    Private Sub OnCloseClick(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub OnSaveClick(sender As Object, e As EventArgs)

        ' The command text starts from resource string 357168. The five fields then each append
        ' one fragment in a fixed order: name, title, national id, mobile, IBAN.
        Dim SORGUSTR As String = ResourceStrings2.GetString2(357168)

        If AuthorizedNameEdit.Text <> "" Then
            ' A non-empty value has every occurrence of resource string 35428 removed, and that
            ' string is then appended once after it. An empty field appends a separate fixed
            ' fragment instead of the value.
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357219) & Replace(AuthorizedNameEdit.Text, ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357238)
        End If
        If TitleEdit.Text <> "" Then
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357263) & Replace(TitleEdit.Text, ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357294)
        End If
        If NationalIdEdit.Text <> "" Then
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357331) & Replace(NationalIdEdit.Text, ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357356)
        End If
        If MobileEdit.Text <> "" Then
            ' The mobile and IBAN values first lose every occurrence of resource string 96991. The
            ' 35428 removal then runs on that result.
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357387) & Replace(Replace(MobileEdit.Text, ResourceStrings2.GetString2(96991), ""), ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357406)
        End If
        If IbanEdit.Text <> "" Then
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357431) & Replace(Replace(IbanEdit.Text, ResourceStrings2.GetString2(96991), ""), ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
        Else
            SORGUSTR = SORGUSTR & ResourceStrings2.GetString2(357446)
        End If


        ' The command text goes out with two integers read from embedded data. Only the returned
        ' integer decides success.
        Dim result As Integer = AppStartup.ExecuteCommand(SORGUSTR, EmbeddedData.ReadInt32(73688), "", EmbeddedData.ReadInt32(73692), "", Nothing, "", DefaultOptions.Value)

        ' Any result below 1 shows a critical, application-modal message and exits, so the form
        ' stays open and DialogResult is left unchanged.
        If result < 1 Then MsgBox("Bir Hata Oluştu.Kayıt Yapılamadı", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Critical, SessionSettings.Value) : Exit Sub

        ' DialogResult is set before Close so that a ShowDialog caller receives OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
End Class
