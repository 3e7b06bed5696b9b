Friend NotInheritable Class SharedHolder1102
    Friend Shared Function Invoke(area As Rectangle) As Rectangle
        Return Screen.GetWorkingArea(area)
    End Function
End Class
