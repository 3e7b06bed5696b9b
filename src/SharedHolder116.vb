Friend NotInheritable Class SharedHolder116
    Friend Shared Sub Invoke(dialog As Object, multiselect As Boolean)
        dialog.Multiselect = multiselect
    End Sub
    Friend Shared Sub SetOption(dialog As Object, multiselect As Boolean)
        dialog.Multiselect = multiselect
    End Sub
End Class
