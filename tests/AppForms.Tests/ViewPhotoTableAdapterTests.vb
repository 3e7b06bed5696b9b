Imports Xunit

Public Class ViewPhotoTableAdapterTests

    <Fact>
    Public Sub ColumnMappingsNameTheColumnsOfViewYdsDataFoto()
        Dim adapter As New ViewPhotoTableAdapter()
        Dim table As New SelroTor.DataSetFoto.ViewYdsDataFotoDataTable()
        Dim mapping = adapter.DataAdapter.TableMappings("Table")
        Assert.Equal(table.TableName, mapping.DataSetTable)
        Assert.Equal(table.Columns.Count, mapping.ColumnMappings.Count)
        For Each column As System.Data.Common.DataColumnMapping In mapping.ColumnMappings
            Assert.True(table.Columns.Contains(column.DataSetColumn), column.DataSetColumn)
        Next
    End Sub
End Class
