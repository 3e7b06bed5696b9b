Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedHolder36
    Friend Shared Sub Invoke(edit As PictureEdit, image As Image)
        edit.Image = image
    End Sub
    Friend Shared Sub SetImage(edit As PictureEdit, image As Image)
        edit.Image = image
    End Sub
End Class
