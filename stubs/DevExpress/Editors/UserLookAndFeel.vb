' Stands in for DevExpress: DevExpress.LookAndFeel.
Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel()
        Public Property SkinName As String = ""
    End Class
End Namespace
