Friend NotInheritable Class PictureHolder97
    Public Shared ReadOnly Property Picture As Image
        Get
            Return AppResources.new_32x32
        End Get
    End Property
End Class
