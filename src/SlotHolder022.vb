Friend NotInheritable Class SlotHolder022
    Friend Shared Function GetConnection() As Form
        Return Form.ActiveForm
    End Function
End Class
