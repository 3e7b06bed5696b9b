''' <summary>
''' Holds one shared HtmlDocument reference, Nothing until some code assigns it.
''' </summary>
Friend NotInheritable Class DocumentHolder
    Friend Shared Document As HtmlDocument
End Class
