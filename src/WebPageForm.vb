Public NotInheritable Class WebPageForm

    Sub New(ByVal HTML As String)
        ' Bu çağrı, tasarımcı tarafından gereklidir.
        InitializeComponent()

        Browser.DocumentText = HTML
    End Sub

    Private Sub WebPageForm_Click(sender As Object, e As EventArgs) Handles MyBase.Click
        Try


        Catch ex As Exception
            Throw
        End Try
    End Sub

    ' Unwired, as in the source: no Navigating event passes HtmlElementEventArgs, and cancelling
    ' every navigation would also stop the about:blank load that setting DocumentText starts.
    Private Sub WebBrowser1_Navigating(sender As Object, e As HtmlElementEventArgs)
        Try
            e.ReturnValue = False
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub WebBrowser1_Validated(sender As Object, e As EventArgs)
        Try
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub WebPageForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Try
                Browser.IsWebBrowserContextMenuEnabled = False
                Browser.ContextMenuStrip = Sys.ContextMenuAllSelect()
            Catch ex As Exception
            End Try

        Catch ex As Exception
            Throw
        End Try

    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Try
            Me.Close()

        Catch ex As Exception
            Throw
        End Try

    End Sub
End Class
