Friend NotInheritable Class SlotHolder092
    Friend Shared Function Apply(computer As Microsoft.VisualBasic.Devices.Computer) As Microsoft.VisualBasic.MyServices.RegistryProxy
        Return computer.Registry
    End Function
End Class
