' Stands in for DevExpress: DevExpress.DataAccess.Sql data source and its query description, and DevExpress.DataAccess.ConnectionParameters; they keep what the designer code sets.
Imports DevExpress.DataAccess.ConnectionParameters
Namespace DevExpress.DataAccess.ConnectionParameters
    Public Enum MsSqlAuthorizationType
        Windows
        SqlServer
    End Enum

    Public Class DataConnectionParametersBase
    End Class

    Public Class MsSqlConnectionParameters
        Inherits DataConnectionParametersBase
        Public Property ServerName As String
        Public Property DatabaseName As String
        Public Property AuthorizationType As MsSqlAuthorizationType
    End Class
End Namespace

Namespace DevExpress.DataAccess.Sql
    Public Class SqlDataSource
        Inherits Component
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Name As String
        Public Property ConnectionName As String
        Public Property ConnectionParameters As DataConnectionParametersBase
        Public ReadOnly Property Queries As New List(Of SqlQuery)
        Public Property ResultSchemaSerializable As String
    End Class

    Public MustInherit Class SqlQuery
        Public Property Name As String
    End Class

    Public Class SelectQuery
        Inherits SqlQuery
        Public ReadOnly Property Columns As New List(Of Column)
        Public ReadOnly Property Tables As New List(Of Table)
    End Class

    Public Class Table
        Public Property Name As String
    End Class

    Public Class ColumnExpression
        Public Property ColumnName As String
        Public Property Table As Table
    End Class

    Public Class Column
        Public Property Expression As ColumnExpression
    End Class
End Namespace
