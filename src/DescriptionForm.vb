Option Compare Text

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public NotInheritable Class DescriptionForm

    Private descriptionRequired As Boolean

    Public Sub New(Optional ByVal requireDescription As Boolean = False)
        InitializeComponent()
        descriptionRequired = requireDescription
    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        If descriptionRequired And DescriptionMemo.Text.Replace("<unreadable>", "") = "" Then
            Dim result As MsgBoxResult = MsgBox("<unreadable>", MsgBoxStyle.Exclamation)
        Else
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

End Class
