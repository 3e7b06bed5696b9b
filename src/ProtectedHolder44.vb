Friend NotInheritable Class ProtectedHolder44
    Public Shared Sub SetScriptingObject(browser As WebBrowser, scriptingObject As Object)
        browser.ObjectForScripting = scriptingObject
    End Sub
End Class
