Friend NotInheritable Class InstanceHolder164
    Public Shared Sub Apply(target As System.ComponentModel.ISupportInitialize)
        target.EndInit()
    End Sub
    Public Shared Sub Invoke(target As System.ComponentModel.ISupportInitialize)
        target.EndInit()
    End Sub
End Class
