' Stand-in for DevExpress.DataAccess (the DevExpress suite's data access), which no registry here serves.
' SqlDataSource runs its queries through MySqlConnector on the connection string that ConnectionName names in the
' running program's App.config; the MsSqlConnectionParameters stay as the designer sets them and are never used.
Namespace DataAccess.ConnectionParameters
    Public Enum MsSqlAuthorizationType
        SqlServer
    End Enum

    Public Class MsSqlConnectionParameters
        Public AuthorizationType As MsSqlAuthorizationType
        Public DatabaseName, ServerName As String
    End Class
End Namespace

Namespace DataAccess.Sql
    Public Class SqlQuery
        Public Name As String
    End Class

    Public Class CustomSqlQuery
        Inherits SqlQuery
        Public Sql As String
    End Class

    Public Class SqlDataSource
        Inherits Component
        Public ConnectionName, Name, ResultSchemaSerializable As String
        Public ConnectionParameters As Object
        Public ReadOnly Queries As New List(Of SqlQuery)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Runs each query, one table per query name.</summary>
        Friend Function Fill() As DataSet
            Dim result As New DataSet()
            Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings(ConnectionName).ConnectionString)
                For Each query As CustomSqlQuery In Queries
                    Using adapter As New MySqlDataAdapter(query.Sql, connection)
                        adapter.Fill(result, query.Name)
                    End Using
                Next
            End Using
            Return result
        End Function
    End Class
End Namespace
