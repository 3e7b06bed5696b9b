Friend NotInheritable Class SharedHolder09
    Friend Shared Sub Apply(target As Control, performLayout As Boolean)
        target.ResumeLayout(performLayout)
    End Sub
    Friend Shared Sub Invoke(target As Control, performLayout As Boolean)
        target.ResumeLayout(performLayout)
    End Sub
End Class
