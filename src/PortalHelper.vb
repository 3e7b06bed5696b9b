' Portal helpers of the browser forms: a stored settings flag and the sign-in on the portal's login page.
Friend NotInheritable Class PortalHelper
    Public Shared Function ReadFlag(ByVal appName As String, ByVal section As String, ByVal key As String, ByVal defaultValue As String) As Boolean
        Return CBool(Interaction.GetSetting(appName, section, key, defaultValue))
    End Function

    ' ImportForm2's sign-in when the portal's login page has loaded; the same job as MainForm2's WebLogin.SignIn.
    Public Shared Sub SignIn(ByVal browser As WebBrowser, ByVal userName As String, ByVal password As String)
        Throw New NotSupportedException("PortalHelper.SignIn: the portal's login page (which of its fields take the user name and password, and how it is sent) is not part of the program's source.")
    End Sub
End Class
