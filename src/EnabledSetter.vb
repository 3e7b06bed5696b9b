Friend NotInheritable Class EnabledSetter
    Public Shared Sub Invoke(control As Control, performLayout As Boolean)
        control.ResumeLayout(performLayout)
    End Sub
    Public Shared Sub Apply(control As Control, performLayout As Boolean)
        control.ResumeLayout(performLayout)
    End Sub
End Class
