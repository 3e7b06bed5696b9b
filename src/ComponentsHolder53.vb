Friend NotInheritable Class ComponentsHolder53
    Public Shared ReadOnly Property Components As System.ComponentModel.IContainer
        Get
            Return New System.ComponentModel.Container()
        End Get
    End Property
End Class
