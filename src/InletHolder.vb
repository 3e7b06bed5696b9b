Friend NotInheritable Class InletHolder
    Public Shared Function Invoke(images As List(Of Image), index As Integer) As Image
        Return images(index)
    End Function
End Class
