Friend NotInheritable Class InstanceSharedHolder118
    Public Shared Function Invoke(dataSet As DataSet) As DataTableCollection
        Return dataSet.Tables
    End Function
End Class
