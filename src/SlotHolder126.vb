Friend NotInheritable Class SlotHolder126
    Friend Shared Sub Apply(target As Object, visible As Boolean)
        target.Visible = visible
    End Sub
End Class
