Friend NotInheritable Class AppPaths
    Friend Shared ReadOnly Property TempFolder As String
        Get
            Return IO.Path.GetTempPath()
        End Get
    End Property
End Class
