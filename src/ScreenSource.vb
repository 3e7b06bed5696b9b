Friend NotInheritable Class ScreenSource
    Friend Shared ReadOnly Property Primary As Screen
        Get
            Return Screen.PrimaryScreen
        End Get
    End Property
End Class
