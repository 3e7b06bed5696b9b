Imports System.Windows.Forms
Imports Xunit

<Collection("Forms")>
Public Class NotifierContextTests

    <Fact>
    Public Sub TheNotifierLoopShowsTheStatusFormAndEndsWhenItCloses()
        Dim context As New NotifierContext(New PageScraper.Document With {.Title = "Bildirim"})
        Dim shown As Boolean = False
        AddHandler context.MainForm.Shown, Sub()
                                               shown = True
                                               context.MainForm.Close()
                                           End Sub
        Application.Run(context)
        Assert.True(shown)
        Assert.False(NotifierContext.Current.Visible)
    End Sub
End Class
