''' <summary>
''' Lets the user enter an activation code and password, pre-filling both when the local query
''' returns exactly one row. On Activate, the code is turned into a license value and an expiry
''' date. Only if the expiry is still in the future is a local command run that stores the code, the
''' encrypted password and the license. A positive result imports records and closes the form with
''' OK.
''' </summary>
Public NotInheritable Class ActivationForm
    Sub New()

        ' bu çağrı Windows Form Tasarım tarafından gereklidir.
        InitializeComponent()

        ' The stored password is decrypted with the same key ActivateButton_Click encrypts with;
        ' with zero or several rows both boxes stay empty.
        Dim Dt_Program As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(100596), CommandKind.DbConnection.Local, "", 0)
        If Dt_Program.Rows.Count = 1 Then
            Me.ActivationCodeBox.Text = CStr(Dt_Program.Rows(0).Item(ResourceStrings2.GetString2(100784)))
            Me.PasswordBox.Text = MessageShower.Decrypt(CStr(Dt_Program.Rows(0).Item(ResourceStrings2.GetString2(100811))), ResourceStrings2.GetString2(100467))
        End If
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub ActivateButton_Click(sender As Object, e As EventArgs) Handles ActivateButton.Click
        Dim Lisans As String
        Dim BitisTarihi As Date
        Dim Sifre As String = Me.PasswordBox.Text
        Dim Sonuc As Integer

        If Me.ActivationCodeBox.Text = "" Then
            MsgBox(ResourceStrings2.GetString2(100205), MsgBoxStyle.Exclamation, SessionSettings.Value)
        ElseIf Me.PasswordBox.Text = "" Then
            MsgBox(ResourceStrings2.GetString2(100258), MsgBoxStyle.Exclamation, SessionSettings.Value)
        Else
            Lisans = ExportContext.GetLicenseCode(Me.ActivationCodeBox.Text)
            ' A license value matching the pattern and an empty one get the same message.
            If Lisans Like ResourceStrings2.GetString2(100305) Then
                MsgBox(ResourceStrings2.GetString2(100312), MsgBoxStyle.Exclamation, SessionSettings.Value)
            ElseIf Lisans = "" Then
                MsgBox(ResourceStrings2.GetString2(100312), MsgBoxStyle.Exclamation, SessionSettings.Value)
            Else
                BitisTarihi = ExportContext.GetExpiryDate(Me.ActivationCodeBox.Text)
                ' An expiry at or before now ends the click with no message.
                If BitisTarihi > Now Then
                    ' Single quotes in each value are doubled before it is joined into the command
                    ' text; a result below 1 counts as failure.
                    Sonuc = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(100357) & Replace(Me.ActivationCodeBox.Text, "'", "''") & ResourceStrings2.GetString2(100442) & Replace(MessageShower.Encrypt(Me.PasswordBox.Text, ResourceStrings2.GetString2(100467)), "'", "''") & ResourceStrings2.GetString2(100500) & Replace(Lisans, "'", "''") & ResourceStrings2.GetString2(35428), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                    If Sonuc < 1 Then
                        MsgBox(ResourceStrings2.GetString2(40251), MsgBoxStyle.Critical, SessionSettings.Value)
                    Else
                        ' This only informs the user; activation goes on either way, and the
                        ' import result is not checked.
                        If ExportContext.AuthCredentials.Password <> Me.PasswordBox.Text Then MsgBox(ResourceStrings2.GetString2(100539), MsgBoxStyle.Information, SessionSettings.Value)
                        Dim Aktarildi As Boolean = PageScraper.ImportRecords()
                        Me.DialogResult = DialogResult.OK
                        Me.Close()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ShowPasswordButton_MouseDown(sender As Object, e As MouseEventArgs) Handles ShowPasswordButton.MouseDown
        ' A zero char turns masking off only while the button is held; MouseUp puts the mask back.
        Me.PasswordBox.Properties.PasswordChar = ChrW(0)
    End Sub

    Private Sub ShowPasswordButton_MouseUp(sender As Object, e As MouseEventArgs) Handles ShowPasswordButton.MouseUp
        Me.PasswordBox.Properties.PasswordChar = ChrW(9679)
    End Sub
End Class
