' Portal helpers of the browser forms: a stored settings flag and the sign-in on the portal's login page.
Friend NotInheritable Class PortalHelper
    Public Shared Function ReadFlag(ByVal appName As String, ByVal section As String, ByVal key As String, ByVal defaultValue As String) As Boolean
        Return CBool(Interaction.GetSetting(appName, section, key, defaultValue))
    End Function

    Public Shared Sub SignIn(ByVal browser As WebBrowser, ByVal userName As String, ByVal password As String)
        If browser.Document Is Nothing Then Return
        Dim user As HtmlElement = Nothing
        For Each input As HtmlElement In browser.Document.GetElementsByTagName("input")
            Select Case input.GetAttribute("type").ToLowerInvariant()
                Case "", "text", "email"
                    user = input
                Case "password"
                    If user IsNot Nothing Then user.SetAttribute("value", userName)
                    input.SetAttribute("value", password)
                    Dim form As HtmlElement = input.Parent
                    Do Until form Is Nothing OrElse form.TagName.Equals("form", StringComparison.OrdinalIgnoreCase)
                        form = form.Parent
                    Loop
                    If form IsNot Nothing Then form.InvokeMember("submit")
                    Return
            End Select
        Next
    End Sub
End Class
