Namespace MUH
    Friend NotInheritable Class ClsGlobal
        Public Shared renk As Color = SystemColors.Control
    End Class
End Namespace
