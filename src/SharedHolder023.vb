Imports DevExpress.XtraEditors.Controls

Friend NotInheritable Class SharedHolder023
    Friend Shared Function Invoke(button As EditorButton) As String
        Return button.Caption
    End Function
End Class
