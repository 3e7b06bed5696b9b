Friend NotInheritable Class InstanceSharedHolder112
    Public Shared Function Invoke(dataSet As DataSet) As DataRelationCollection
        Return dataSet.Relations
    End Function
End Class
