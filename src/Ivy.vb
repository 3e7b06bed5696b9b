Friend NotInheritable Class Ivy
    Public Shared Function Run(edit As DevExpress.XtraEditors.PictureEdit) As Image
        Return edit.Image
    End Function
End Class
