Friend NotInheritable Class PhotoHolder079
    Public Shared Sub Apply(target As System.ComponentModel.ISupportInitialize)
        target.BeginInit()
    End Sub
    Public Shared Sub Invoke(target As System.ComponentModel.ISupportInitialize)
        target.BeginInit()
    End Sub
End Class
