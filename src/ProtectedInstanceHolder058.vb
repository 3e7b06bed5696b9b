Friend NotInheritable Class ProtectedInstanceHolder058
    Public Shared Sub Invoke(control As Control, anchor As AnchorStyles)
        control.Anchor = anchor
    End Sub
End Class
