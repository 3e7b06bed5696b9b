' Account dialog of UserManagementForm: adds a user to Kullanicilar, or edits or deactivates the one named.
Imports System.Data.SqlClient

Public NotInheritable Class UserAccountForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents UserNameText, FullNameText, EmailText, PhoneText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ActiveCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SaveButton, DeactivateButton, CloseButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _userName As String

    Public Sub New(ByVal userName As String)
        InitializeComponent()
        _userName = userName
        UserNameText.Text = userName
        UserNameText.Properties.ReadOnly = userName <> ""
        DeactivateButton.Enabled = userName <> ""
        ActiveCheck.Checked = True
        If userName <> "" Then LoadUser()
    End Sub

    Private Sub InitializeComponent()
        UserNameText = New DevExpress.XtraEditors.TextEdit()
        FullNameText = New DevExpress.XtraEditors.TextEdit()
        EmailText = New DevExpress.XtraEditors.TextEdit()
        PhoneText = New DevExpress.XtraEditors.TextEdit()
        ActiveCheck = New DevExpress.XtraEditors.CheckEdit()
        SaveButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Kaydet"}
        DeactivateButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Pasif Yap"}
        CloseButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Vazgeç", .DialogResult = DialogResult.Cancel}
        ActiveCheck.Properties.Caption = "Aktif"
        Dim captions As String() = {"Kullanıcı Adı", "Ad Soyad", "E-Posta", "Telefon"}
        Dim edits As DevExpress.XtraEditors.TextEdit() = {UserNameText, FullNameText, EmailText, PhoneText}
        For i As Integer = 0 To edits.Length - 1
            Controls.Add(New DevExpress.XtraEditors.LabelControl() With {.Text = captions(i), .Location = New Point(12, 15 + 30 * i)})
            edits(i).Location = New Point(110, 12 + 30 * i)
            edits(i).Width = 220
            Controls.Add(edits(i))
        Next
        ActiveCheck.Location = New Point(110, 132)
        SaveButton.Location = New Point(12, 165)
        DeactivateButton.Location = New Point(122, 165)
        CloseButton.Location = New Point(232, 165)
        Controls.AddRange(New Control() {ActiveCheck, SaveButton, DeactivateButton, CloseButton})
        CancelButton = CloseButton
        ClientSize = New Size(345, 200)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        Name = "UserAccountForm"
        Text = "Kullanıcı"
    End Sub

    Private Function Run(ByVal sql As String, ByVal userName As String) As DataTable
        Dim table As New DataTable()
        Using connection As New SqlConnection(ExportContext.ConnectionString), command As New SqlCommand(sql, connection), adapter As New SqlDataAdapter(command)
            command.Parameters.AddWithValue("@KullaniciAdi", userName)
            command.Parameters.AddWithValue("@AdSoyad", FullNameText.Text)
            command.Parameters.AddWithValue("@Email", EmailText.Text)
            command.Parameters.AddWithValue("@Telefon", PhoneText.Text)
            command.Parameters.AddWithValue("@Aktif", ActiveCheck.Checked)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Private Sub LoadUser()
        Dim table As DataTable = Run("SELECT AdSoyad, Email, Telefon, Aktif FROM Kullanicilar WHERE KullaniciAdi = @KullaniciAdi", _userName)
        If table.Rows.Count = 0 Then Exit Sub
        FullNameText.Text = Convert.ToString(table.Rows(0)("AdSoyad"))
        EmailText.Text = Convert.ToString(table.Rows(0)("Email"))
        PhoneText.Text = Convert.ToString(table.Rows(0)("Telefon"))
        ActiveCheck.Checked = Not IsDBNull(table.Rows(0)("Aktif")) AndAlso CBool(table.Rows(0)("Aktif"))
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        If UserNameText.Text.Trim() = "" Then Exit Sub
        If _userName = "" Then
            Run("INSERT INTO Kullanicilar (KullaniciAdi, AdSoyad, Email, Telefon, Aktif, Silindi) VALUES (@KullaniciAdi, @AdSoyad, @Email, @Telefon, @Aktif, 0)", UserNameText.Text.Trim())
        Else
            Run("UPDATE Kullanicilar SET AdSoyad = @AdSoyad, Email = @Email, Telefon = @Telefon, Aktif = @Aktif WHERE KullaniciAdi = @KullaniciAdi", _userName)
        End If
        DialogResult = DialogResult.OK
    End Sub

    Private Sub DeactivateButton_Click(sender As Object, e As EventArgs) Handles DeactivateButton.Click
        Run("UPDATE Kullanicilar SET Aktif = 0 WHERE KullaniciAdi = @KullaniciAdi", _userName)
        DialogResult = DialogResult.Abort
    End Sub
End Class
