' Stands in for DevExpress: DevExpress.XtraEditors.XtraMessageBox, which shows a MessageBox.
Namespace DevExpress.XtraEditors
    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(text As String, Optional caption As String = "", Optional buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional icon As MessageBoxIcon = MessageBoxIcon.None) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, Optional caption As String = "", Optional buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional icon As MessageBoxIcon = MessageBoxIcon.None) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class
End Namespace
