Imports System.Configuration
Imports System.Data.Common
Imports System.IO
Imports System.Web
Imports System.Web.SessionState

''' <summary>
''' Makes test databases from the shipped schema, fills them with parameterised statements, and gives
''' the business layer an HttpContext with a session of its own.
''' </summary>
Public Module TestDatabase

    Public ReadOnly RepositoryFolder As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))

    Private Function Open(ByVal file As String) As DbConnection
        Dim connection As DbConnection = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
        connection.ConnectionString = "Data Source=" & file
        connection.Open()
        Return connection
    End Function

    ''' <summary>A new database file made from src/App_Data/schema.sql.</summary>
    Public Sub CreateDatabase(ByVal file As String)
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Execute(file, IO.File.ReadAllText(Path.Combine(RepositoryFolder, "src", "App_Data", "schema.sql")))
    End Sub

    ''' <summary>Runs SQL with its values as the parameters @p0, @p1, ...</summary>
    Public Sub Execute(ByVal file As String, ByVal sql As String, ByVal ParamArray values As Object())
        Using connection As DbConnection = Open(file), command As DbCommand = connection.CreateCommand()
            command.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim parameter As DbParameter = command.CreateParameter()
                parameter.ParameterName = "@p" & i
                parameter.Value = If(values(i), DBNull.Value)
                command.Parameters.Add(parameter)
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Sets each "Column=Value" of fields in values.</summary>
    Public Sub SetFields(ByVal values As Dictionary(Of String, Object), ByVal fields As String())
        For Each field As String In fields
            values(field.Substring(0, field.IndexOf("="c))) = field.Substring(field.IndexOf("="c) + 1)
        Next
    End Sub

    ''' <summary>Inserts one row of values, column by column, as parameters.</summary>
    Public Sub Insert(ByVal file As String, ByVal table As String, ByVal values As Dictionary(Of String, Object))
        Execute(file, "INSERT INTO " & table & " (" & String.Join(", ", values.Keys) & ") VALUES (" &
                String.Join(", ", values.Keys.Select(Function(key, i) "@p" & i)) & ")", values.Values.ToArray())
    End Sub

    Public Function Scalar(ByVal file As String, ByVal sql As String) As Object
        Using connection As DbConnection = Open(file), command As DbCommand = connection.CreateCommand()
            command.CommandText = sql
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' A fresh database for the business layer, and an HttpContext whose session holds the signed-in
    ''' user. The layer reads the site's own Web.config, which the build copies beside the tests:
    ''' its database under the data folder that this sets, its mail in App_Data/mail beside the tests.
    ''' </summary>
    Public Function LayerDatabase(ByVal userID As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "viewhistory-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim file As String = Path.Combine(folder, "site.db")
        CreateDatabase(file)

        ' Under Mono, once System.Web is loaded the configuration is read as a hosted site's: these
        ' make the tests' folder that site, so that its Web.config is the one read.
        AppDomain.CurrentDomain.SetData(".:!MonoAspNetHostedApp!:.", "yes")
        AppDomain.CurrentDomain.SetData(".appPath", AppDomain.CurrentDomain.BaseDirectory)
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        Dim context As New HttpContext(New HttpRequest("", "http://localhost/", ""), New HttpResponse(New StringWriter()))
        SessionStateUtility.AddHttpSessionStateToContext(context, New HttpSessionStateContainer("test", New SessionStateItemCollection(),
            New HttpStaticObjectsCollection(), 20, True, HttpCookieMode.UseCookies, SessionStateMode.InProc, False))
        HttpContext.Current = context
        context.Session("UserID") = userID
        Return file
    End Function

End Module
