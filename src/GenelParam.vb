' General parameters of the portal window's closing step (ImportForm2.HandleFormClosing).
Public Module GenelParam
    Public MultiUser As Integer
    Public FrmKntrl As Form
    Public ErrorMessageDurum As Integer

    Public Sub HATAMESAJ(ByVal ex As Exception, ByVal form As Form, ByVal sender As Object, ByVal e As EventArgs)
        MessageBox.Show(form, ex.Message, form.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Module
