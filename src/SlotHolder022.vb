Friend NotInheritable Class SlotHolder022
    Friend Shared Function GetActiveForm() As Form
        Return Form.ActiveForm
    End Function
End Class
