' Sign-in dialog that MainForm shows at start: firm, user and code; OK signs the user in, and MainForm reads the three boxes after it closes.
Public NotInheritable Class LoginForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirmBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UserBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodeBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim firmLabel As New DevExpress.XtraEditors.LabelControl() With {.Text = "Firma", .Location = New Point(12, 15)}
        Dim userLabel As New DevExpress.XtraEditors.LabelControl() With {.Text = "Kullanıcı", .Location = New Point(12, 43)}
        Dim codeLabel As New DevExpress.XtraEditors.LabelControl() With {.Text = "Şifre", .Location = New Point(12, 71)}
        FirmBox = New DevExpress.XtraEditors.TextEdit() With {.Name = "FirmBox", .Location = New Point(90, 12), .Size = New Size(190, 20)}
        UserBox = New DevExpress.XtraEditors.TextEdit() With {.Name = "UserBox", .Location = New Point(90, 40), .Size = New Size(190, 20)}
        CodeBox = New DevExpress.XtraEditors.TextEdit() With {.Name = "CodeBox", .Location = New Point(90, 68), .Size = New Size(190, 20)}
        CodeBox.Properties.PasswordChar = "*"c
        OkButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Giriş", .DialogResult = DialogResult.OK, .Location = New Point(124, 104), .Size = New Size(75, 24)}
        CloseButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Vazgeç", .DialogResult = DialogResult.Cancel, .Location = New Point(205, 104), .Size = New Size(75, 24)}
        Controls.AddRange(New Control() {firmLabel, userLabel, codeLabel, FirmBox, UserBox, CodeBox, OkButton, CloseButton})
        AcceptButton = OkButton
        CancelButton = CloseButton
        ClientSize = New Size(294, 140)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterScreen
        Name = "LoginForm"
        Text = "Giriş"
    End Sub

    ' The user and code are checked against Kullanicilar as UserManagementForm lists it; an empty, wrong, deleted or inactive one keeps the dialog open, and a good one leaves its id and role in the session.
    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        Dim table As DataTable = Nothing
        If UserBox.Text.Trim() <> "" Then table = AppStartup.QueryTable("SELECT KullaniciID, RolID FROM Kullanicilar WHERE KullaniciAdi = @KullaniciAdi AND Sifre = @Sifre AND Silindi = 0 AND Aktif = 1", CommandKind.DbConnection.Main, "", 0, {"@KullaniciAdi", UserBox.Text.Trim(), "@Sifre", CodeBox.Text})
        If table Is Nothing OrElse table.Rows.Count <> 1 Then
            DialogResult = DialogResult.None
            Return
        End If
        SessionContext.Current.CurrentUser.UserId = CInt(table.Rows(0)("KullaniciID"))
        ExportContext.AuthCredentials.LoginCredentials.RoleId = CInt(table.Rows(0)("RolID"))
    End Sub
End Class
