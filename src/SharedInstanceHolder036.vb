Friend NotInheritable Class SharedInstanceHolder036
    Friend Shared Function Run(document As System.Windows.Forms.HtmlDocument, scriptName As String) As Object
        Return document.InvokeScript(scriptName)
    End Function
    Friend Shared Function RunScript(document As System.Windows.Forms.HtmlDocument, scriptName As String) As Object
        Return document.InvokeScript(scriptName)
    End Function
End Class
