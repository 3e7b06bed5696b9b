' Steps of MainForm2's page-script state machine that BrowserBridge.DuruTest runs: saving and reading the current record on the page.
Friend NotInheritable Class ElementHelper
    Friend Shared Sub ProcessSave(ByVal host As MainForm2)
        Throw New NotSupportedException("ElementHelper.ProcessSave: the page's form fields it fills are not part of the program's source.")
    End Sub

    Friend Shared Sub ProcessRead(ByVal host As MainForm2)
        Throw New NotSupportedException("ElementHelper.ProcessRead: the page's form fields it reads are not part of the program's source.")
    End Sub
End Class
