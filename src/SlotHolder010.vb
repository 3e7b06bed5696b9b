Friend NotInheritable Class SlotHolder010
    Friend Shared Function Create() As System.ComponentModel.Container
        Return New System.ComponentModel.Container()
    End Function
End Class
