Friend NotInheritable Class SplitterRatios
    Friend Shared Sub Apply(target As Object, index As Integer)
        target.SelectedIndex = index
    End Sub
    Friend Shared Sub Invoke(target As Object, index As Integer)
        target.SelectedIndex = index
    End Sub
    Friend Shared Sub SetValue(target As Object, index As Integer)
        target.SelectedIndex = index
    End Sub
End Class
