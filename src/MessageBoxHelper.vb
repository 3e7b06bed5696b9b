' The program's message box.
Public NotInheritable Class MessageBoxHelper

    Public Shared Function ShowMessage(text As Object, Optional style As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional title As Object = Nothing) As MsgBoxResult
        Return MsgBox(text, style, title)
    End Function

    Public Shared Function Show(text As Object, Optional style As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional title As Object = Nothing) As MsgBoxResult
        Return MsgBox(text, style, title)
    End Function
End Class
