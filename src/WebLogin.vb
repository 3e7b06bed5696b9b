' MainForm2's sign-in on the portal: called when the form loads and again when the portal's login page has loaded;
' on that page it is the job of ImportForm2's PortalHelper.SignIn.
Friend NotInheritable Class WebLogin
    Friend Shared Sub SignIn(ByVal browser As WebBrowser, ByVal userName As String, ByVal password As String)
        Throw New NotSupportedException("WebLogin.SignIn: the portal's address and its login page (which of its fields take the user name and password, and how it is sent) are not part of the program's source.")
    End Sub
End Class
