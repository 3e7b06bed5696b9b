Friend NotInheritable Class ParameterInfoLengths
    Public Shared Function CountParameterInfos(parameters As Reflection.ParameterInfo()) As Integer
        Return parameters.Length
    End Function
End Class
