Friend NotInheritable Class Rook
    Public Shared Sub SetCancel(e As System.ComponentModel.CancelEventArgs, cancel As Boolean)
        e.Cancel = cancel
    End Sub
End Class
