' Scripting object of ImportForm2's WebBrowser (ObjectForScripting); the page scripts that call it are not in the source.
<System.Runtime.InteropServices.ComVisible(True)>
Public NotInheritable Class ComBrowserBridge
    Private ReadOnly _form As ImportForm2
    Private ReadOnly _browser As WebBrowser

    Public Sub New(ByVal form As ImportForm2, ByVal browser As WebBrowser)
        _form = form
        _browser = browser
    End Sub
End Class
