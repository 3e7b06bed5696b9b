Friend NotInheritable Class FulcrumHolder
    Public Shared Function Invoke(images As IList, image As Image) As Integer
        Return images.Add(image)
    End Function
    Public Shared Function Add(images As IList, image As Image) As Integer
        Return images.Add(image)
    End Function
End Class
