' Account dialog of UserManagementForm: adds a user to Kullanicilar, or edits or deactivates the one named.

Public NotInheritable Class UserAccountForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents UserNameText, FullNameText, EmailText, PhoneText, PasswordText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RoleEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ActiveCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SaveButton, DeactivateButton, CloseButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _userName As String

    Public Sub New(ByVal userName As String)
        InitializeComponent()
        _userName = userName
        UserNameText.Text = userName
        UserNameText.Properties.ReadOnly = userName <> ""
        DeactivateButton.Enabled = userName <> ""
        PasswordText.Enabled = userName = ""
        RoleEdit.Enabled = userName = ""
        ActiveCheck.Checked = True
        If userName <> "" Then LoadUser()
    End Sub

    Private Sub InitializeComponent()
        UserNameText = New DevExpress.XtraEditors.TextEdit()
        FullNameText = New DevExpress.XtraEditors.TextEdit()
        EmailText = New DevExpress.XtraEditors.TextEdit()
        PhoneText = New DevExpress.XtraEditors.TextEdit()
        PasswordText = New DevExpress.XtraEditors.TextEdit()
        RoleEdit = New DevExpress.XtraEditors.SpinEdit()
        ActiveCheck = New DevExpress.XtraEditors.CheckEdit()
        SaveButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Kaydet"}
        DeactivateButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Pasif Yap"}
        CloseButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Vazgeç", .DialogResult = DialogResult.Cancel}
        ActiveCheck.Properties.Caption = "Aktif"
        PasswordText.Properties.PasswordChar = "*"c
        Dim captions As String() = {"Kullanıcı Adı", "Ad Soyad", "E-Posta", "Telefon", "Şifre", "Rol"}
        Dim edits As DevExpress.XtraEditors.TextEdit() = {UserNameText, FullNameText, EmailText, PhoneText, PasswordText, RoleEdit}
        For i As Integer = 0 To edits.Length - 1
            Controls.Add(New DevExpress.XtraEditors.LabelControl() With {.Text = captions(i), .Location = New Point(12, 15 + 30 * i)})
            edits(i).Location = New Point(110, 12 + 30 * i)
            edits(i).Width = 220
            Controls.Add(edits(i))
        Next
        ActiveCheck.Location = New Point(110, 192)
        SaveButton.Location = New Point(12, 225)
        DeactivateButton.Location = New Point(122, 225)
        CloseButton.Location = New Point(232, 225)
        Controls.AddRange(New Control() {ActiveCheck, SaveButton, DeactivateButton, CloseButton})
        CancelButton = CloseButton
        ClientSize = New Size(345, 260)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        Name = "UserAccountForm"
        Text = "Kullanıcı"
    End Sub

    Private Function Values(ByVal userName As String) As Object()
        Return New Object() {"@KullaniciAdi", userName, "@AdSoyad", FullNameText.Text, "@Email", EmailText.Text, "@Telefon", PhoneText.Text, "@Aktif", ActiveCheck.Checked, "@Sifre", PasswordText.Text, "@RolID", CInt(RoleEdit.Value)}
    End Function

    Private Sub LoadUser()
        Dim table As DataTable = AppStartup.QueryTable("SELECT AdSoyad, Email, Telefon, Aktif FROM Kullanicilar WHERE KullaniciAdi = @KullaniciAdi", CommandKind.DbConnection.Main, "", 0, Values(_userName))
        If table Is Nothing OrElse table.Rows.Count = 0 Then Exit Sub
        FullNameText.Text = Convert.ToString(table.Rows(0)("AdSoyad"))
        EmailText.Text = Convert.ToString(table.Rows(0)("Email"))
        PhoneText.Text = Convert.ToString(table.Rows(0)("Telefon"))
        ActiveCheck.Checked = Not IsDBNull(table.Rows(0)("Aktif")) AndAlso CBool(table.Rows(0)("Aktif"))
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        If _userName = "" Then
            AppStartup.ExecuteCommand("INSERT INTO Kullanicilar (KullaniciAdi, AdSoyad, Email, Telefon, Aktif, Sifre, RolID, Silindi) VALUES (@KullaniciAdi, @AdSoyad, @Email, @Telefon, @Aktif, @Sifre, @RolID, 0)", CommandKind.DbConnection.Main, "", 0, "", Nothing, "", Nothing, Values(UserNameText.Text.Trim()))
        Else
            AppStartup.ExecuteCommand("UPDATE Kullanicilar SET AdSoyad = @AdSoyad, Email = @Email, Telefon = @Telefon, Aktif = @Aktif WHERE KullaniciAdi = @KullaniciAdi", CommandKind.DbConnection.Main, "", 0, "", Nothing, "", Nothing, Values(_userName))
        End If
        DialogResult = DialogResult.OK
    End Sub

    Private Sub DeactivateButton_Click(sender As Object, e As EventArgs) Handles DeactivateButton.Click
        AppStartup.ExecuteCommand("UPDATE Kullanicilar SET Aktif = 0 WHERE KullaniciAdi = @KullaniciAdi", CommandKind.DbConnection.Main, "", 0, "", Nothing, "", Nothing, Values(_userName))
        DialogResult = DialogResult.Abort
    End Sub
End Class
