Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.Sockets
Imports System.Text.RegularExpressions

''' <summary>
''' The site, started with the README's start command on free ports and a new database made from the
''' schema, and stopped with its stop command. The user jsmith (John Smith) and akane (Anna Kane) exist.
''' </summary>
Public Class SiteFixture
    Implements IDisposable

    Public ReadOnly Port As Integer = FreePort()
    Public ReadOnly Database As String = Path.Combine(RepositoryFolder, "src", "App_Data", "site.db")
    Public ReadOnly MailFolder As String = Path.Combine(RepositoryFolder, "src", "App_Data", "mail")
    Private ReadOnly server As Process

    Public Sub New()
        If File.Exists(Database) Then File.Delete(Database)
        If Directory.Exists(MailFolder) Then Directory.Delete(MailFolder, True)
        Dim start As New ProcessStartInfo("bash", "start.sh") With {.WorkingDirectory = RepositoryFolder, .UseShellExecute = False}
        start.EnvironmentVariables("PORT") = Port.ToString()
        start.EnvironmentVariables("FASTCGI_PORT") = FreePort().ToString()
        server = Process.Start(start)

        Using client As New HttpClient()
            For attempt As Integer = 1 To 240
                ' Until the page itself answers: nginx answers 502 while the FastCGI server is starting.
                Try
                    If client.GetAsync("http://127.0.0.1:" & Port & "/passwords/shared/viewhistory.aspx").Result.StatusCode <> HttpStatusCode.BadGateway Then Exit For
                Catch ex As AggregateException
                End Try
                If server.HasExited Then Throw New InvalidOperationException("The start command ended with " & server.ExitCode)
                Threading.Thread.Sleep(500)
            Next
        End Using
        Execute(Database, "INSERT INTO Users (UserID, FirstName, Surname, EmailAddress) VALUES (@p0, @p1, @p2, @p3), (@p4, @p5, @p6, @p7)",
                "jsmith", "John", "Smith", "jsmith@localhost", "akane", "Anna", "Kane", "akane@localhost")
    End Sub

    Public Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim free As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return free
    End Function

    ''' <summary>
    ''' A list with jsmith's permission on it (none when permission is ""), each "Column=Value" of
    ''' options setting one of its options, and in it the password with the same ID.
    ''' </summary>
    Public Sub AddPassword(ByVal id As Integer, ByVal permission As String, ByVal ParamArray options As String())
        Dim values As New Dictionary(Of String, Object) From {{"PasswordListID", id}, {"PasswordList", "List " & id}}
        SetFields(values, options)
        Insert(Database, "PasswordLists", values)
        If permission <> "" Then Execute(Database, "INSERT INTO PasswordListACL (PasswordListID, UserID, Permissions) VALUES (@p0, 'jsmith', @p1)", id, permission)
        Execute(Database, "INSERT INTO Passwords (PasswordID, PasswordListID, Title, UserName, Description) VALUES (@p0, @p0, @p1, 'administrator', 'Web server')", id, "Password " & id)
    End Sub

    ''' <summary>
    ''' A saved version of the password, changed at that time by who, with the user name
    ''' "administrator" and the password "secret" unless a "Column=Value" of fields says otherwise.
    ''' </summary>
    Public Sub AddHistory(ByVal passwordID As Integer, ByVal changed As Object, ByVal who As String, ByVal title As String, ByVal ParamArray fields As String())
        Dim values As New Dictionary(Of String, Object) From {{"PasswordID", passwordID}, {"DateChanged", changed}, {"UserID", who}, {"Title", title},
                                                                {"UserName", "administrator"}, {"Password", "secret"}}
        SetFields(values, fields)
        Insert(Database, "PasswordsHistory", values)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Process.Start(New ProcessStartInfo("bash", "start.sh stop") With {.WorkingDirectory = RepositoryFolder, .UseShellExecute = False}).WaitForExit()
        server.WaitForExit(20000)
    End Sub

End Class

<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of SiteFixture)
End Class

''' <summary>Tests through the served site, each with a browser session of its own.</summary>
Public MustInherit Class SiteTests

    Protected ReadOnly site As SiteFixture
    Protected ReadOnly browser As Browser

    Protected Sub New(ByVal site As SiteFixture)
        Me.site = site
        browser = New Browser(site)
    End Sub

End Class

''' <summary>
''' A browser session: signs in through the example caller with the settings of the full
''' application, opens the screen and posts back its buttons with the page's own hidden fields.
''' </summary>
Public Class Browser

    Private ReadOnly client As HttpClient
    Public Response As HttpResponseMessage
    Public Html As String

    Public Sub New(ByVal site As SiteFixture)
        client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False}) With
            {.BaseAddress = New Uri("http://127.0.0.1:" & site.Port)}
    End Sub

    ''' <summary>Signs jsmith in with the password given selected; each "Key=Value" changes a setting.</summary>
    Public Sub SignIn(ByVal passwordID As Integer, ByVal ParamArray settings As String())
        Dim values As New Dictionary(Of String, Object) From {
            {"UserID", "jsmith"}, {"FirstName", "John"}, {"Surname", "Smith"}, {"CultureInfo", "en-US"}, {"UserCultureInfo", ""},
            {"PasswordListID", passwordID.ToString()}, {"PasswordID", passwordID.ToString()}, {"EnableCompareScreen", "16"},
            {"CompareScreenPasswordVisibility", "1"}, {"PasswordMaskingLength", "0"}, {"GuestCanCreatePasswords", "False"},
            {"ImpersonatingUser", "False"}, {"NavigatedFromAdministration", "False"}, {"AccessReason", ""}, {"PasswordFolderID", "1"}}
        SetFields(values, settings)
        Request(HttpMethod.Get, "/example/open.ashx?" & String.Join("&", values.Select(Function(v) v.Key & "=" & Uri.EscapeDataString(v.Value.ToString()))))
    End Sub

    Public Sub Open(Optional ByVal query As String = "NavFrom=PasswordsPage")
        Request(HttpMethod.Get, "/passwords/shared/viewhistory.aspx?" & query)
    End Sub

    Public Sub PostBack(ByVal target As String)
        Dim fields As New Dictionary(Of String, String) From {{"__EVENTTARGET", target}, {"__EVENTARGUMENT", ""}}
        For Each hidden As Match In Regex.Matches(Html, "<input type=""hidden"" name=""(__VIEWSTATE|__EVENTVALIDATION)"" id=""\w+"" value=""([^""]*)""")
            fields(hidden.Groups(1).Value) = WebUtility.HtmlDecode(hidden.Groups(2).Value)
        Next
        Request(HttpMethod.Post, Response.RequestMessage.RequestUri.PathAndQuery, New FormUrlEncodedContent(fields))
    End Sub

    Private Sub Request(ByVal method As HttpMethod, ByVal path As String, Optional ByVal content As HttpContent = Nothing)
        Response = client.SendAsync(New HttpRequestMessage(method, path) With {.Content = content}).Result
        Html = Response.Content.ReadAsStringAsync().Result
    End Sub

    Public ReadOnly Property Location As String
        Get
            Return If(Response.Headers.Location Is Nothing, "", Response.Headers.Location.OriginalString)
        End Get
    End Property

    ''' <summary>The markup inside the element with that id, or Nothing when the page has none.</summary>
    Public Function Inner(ByVal id As String) As String
        Dim found As Match = Regex.Match(Html, "id=""" & id & """[^>]*>(.*?)</")
        Return If(found.Success, found.Groups(1).Value, Nothing)
    End Function

    ''' <summary>Whether the element with that id is highlighted as changed (white on dark grey, bold).</summary>
    Public Function Highlighted(ByVal id As String) As Boolean
        Return Regex.IsMatch(Html, "id=""" & id & """ style=""color:White;background-color:#353535;font-weight:Bold;""")
    End Function

    Public Function ImageOf(ByVal id As String) As String
        Return Regex.Match(Html, "<img id=""" & id & """ src=""([^""]*)""").Groups(1).Value
    End Function

    Public Function Enabled(ByVal button As String) As Boolean
        Return Not Regex.Match(Html, "<a id=""" & button & """ class=""([^""]*)""").Groups(1).Value.Contains("stLink2_Disabled")
    End Function

End Class
