Imports System.Configuration
Imports System.Data.Common

Namespace Passwordstate

    ''' <summary>
    ''' Reads and writes the site's database through the ADO.NET provider and connection string
    ''' that the "Database" connection string of the configuration names. Values go in as the
    ''' parameters @p0, @p1, ... in the order given.
    ''' </summary>
    Friend NotInheritable Class Database

        ' A grant on a password list (alias acl) that reaches the user in @p1, directly or through
        ' one of the user's security groups.
        Friend Const GrantReachesUser As String = "(acl.UserID = @p1 OR acl.SecurityGroupID IN (SELECT SecurityGroupID FROM SecurityGroupMembership WHERE UserID = @p1))"

        Private Shared Function Command(ByVal factory As DbProviderFactory, ByVal settings As ConnectionStringSettings, ByVal sql As String, ByVal parameters As Object()) As DbCommand
            Dim connection As DbConnection = factory.CreateConnection()
            connection.ConnectionString = settings.ConnectionString
            Dim dbCommand As DbCommand = connection.CreateCommand()
            dbCommand.CommandText = sql
            For i As Integer = 0 To parameters.Length - 1
                Dim parameter As DbParameter = dbCommand.CreateParameter()
                parameter.ParameterName = "@p" & i
                parameter.Value = If(parameters(i), DBNull.Value)
                dbCommand.Parameters.Add(parameter)
            Next
            Return dbCommand
        End Function

        Friend Shared Function Query(ByVal sql As String, ByVal ParamArray parameters As Object()) As DataTable
            Dim settings As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Database")
            Dim factory As DbProviderFactory = DbProviderFactories.GetFactory(settings.ProviderName)
            Dim table As New DataTable()
            Using dbCommand As DbCommand = Command(factory, settings, sql, parameters), connection As DbConnection = dbCommand.Connection,
                  adapter As DbDataAdapter = factory.CreateDataAdapter()
                adapter.SelectCommand = dbCommand
                adapter.Fill(table)
            End Using
            Return table
        End Function

        Friend Shared Sub Execute(ByVal sql As String, ByVal ParamArray parameters As Object())
            Dim settings As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Database")
            Using dbCommand As DbCommand = Command(DbProviderFactories.GetFactory(settings.ProviderName), settings, sql, parameters), connection As DbConnection = dbCommand.Connection
                connection.Open()
                dbCommand.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
