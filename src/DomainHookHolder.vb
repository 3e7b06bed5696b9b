Friend NotInheritable Class DomainHookHolder
    Public Shared Sub Apply(domain As AppDomain, handler As UnhandledExceptionEventHandler)
        AddHandler domain.UnhandledException, handler
    End Sub
End Class
