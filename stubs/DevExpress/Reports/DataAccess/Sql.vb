' Stand-in for DevExpress DataAccess.Sql (not served by any registry): the SQL data source that
' report designers create, with its queries, tables and columns. It keeps its definition and
' runs no query (001 fills its reports from DataSets).
Namespace Global.DevExpress.DataAccess.Sql

    Public Class Table
        Public Property Name As String = ""
        Public Property MetaSerializable As String = ""
    End Class

    Public Class ColumnExpression
        Public Property Table As Table
        Public Property ColumnName As String = ""
    End Class

    Public Class Column
        Public Property Expression As ColumnExpression
    End Class

    Public MustInherit Class SqlQuery
        Public Property Name As String = ""
    End Class

    Public Class SelectQuery
        Inherits SqlQuery

        Public ReadOnly Property Columns As New List(Of Column)()
        Public ReadOnly Property Tables As New List(Of Table)()
    End Class

    Public Class CustomSqlQuery
        Inherits SqlQuery

        Public Property Sql As String = ""
    End Class

    Public Class SqlQueryCollection
        Inherits List(Of SqlQuery)
    End Class

    Public Class SqlDataSource
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Sub New(connectionName As String)
            Me.ConnectionName = connectionName
        End Sub

        Public Property Name As String = ""
        Public Property ConnectionName As String = ""
        Public Property ResultSchemaSerializable As String = ""
        Public ReadOnly Property Queries As New SqlQueryCollection()
    End Class

End Namespace
