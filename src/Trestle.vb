Friend NotInheritable Class Trestle
    Friend Shared ReadOnly Property ImportForm2 As ImportForm2
        Get
            Return My.Forms.ImportForm2
        End Get
    End Property
End Class
