Imports System.Net
Imports System.Net.Http
Imports System.Text
Imports System.Web.Script.Serialization

''' <summary>
''' The example caller in headless Chromium (Debian's chromium and chromium-driver), driven through
''' ChromeDriver's WebDriver protocol.
''' </summary>
<Collection("Site")>
Public Class BrowserTests

    ''' <summary>
    ''' The fixture gives the test its database connection string, the site's port and the helpers
    ''' that add a password and its history records.
    ''' </summary>
    Private ReadOnly site As SiteFixture
    Private ReadOnly json As New JavaScriptSerializer()
    ''' <summary>
    ''' Its BaseAddress is set in the test to the ChromeDriver port, so the relative paths passed to
    ''' WebDriver go to that driver.
    ''' </summary>
    Private ReadOnly client As New HttpClient()

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    ''' <summary>
    ''' Sends one WebDriver command and returns the "value" member of the JSON reply. The body, when
    ''' given, is serialized to JSON, and the call blocks on Result. A refused connection therefore
    ''' surfaces as an AggregateException, which the session loop below relies on.
    ''' </summary>
    Private Function WebDriver(ByVal method As HttpMethod, ByVal path As String, Optional ByVal body As Object = Nothing) As Object
        Dim request As New HttpRequestMessage(method, path)
        If body IsNot Nothing Then request.Content = New StringContent(json.Serialize(body), Encoding.UTF8, "application/json")
        Return CType(json.DeserializeObject(client.SendAsync(request).Result.Content.ReadAsStringAsync().Result), Dictionary(Of String, Object))("value")
    End Function

    ''' <summary>
    ''' Runs the script synchronously in the current frame with no arguments and returns what the
    ''' script returns.
    ''' </summary>
    Private Function Run(ByVal session As String, ByVal script As String) As Object
        Return WebDriver(HttpMethod.Post, session & "/execute/sync", New With {.script = script, .args = New Object() {}})
    End Function

    ''' <summary>
    ''' Polls the script up to 100 times, 100 ms apart, so it waits about ten seconds plus the round
    ''' trips. The script must return something CBool accepts.
    ''' </summary>
    Private Function WaitFor(ByVal session As String, ByVal script As String) As Boolean
        For attempt As Integer = 1 To 100
            If CBool(Run(session, script)) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    <Fact>
    Public Sub TheScreenFitsItsWindowWithRowsOfEvenHeightAndCloseClosesIt()
        ' The second record's field spans three lines against one line in the first. The checks
        ' below need that, since the two records' rows must still come out the same height.
        site.AddPassword(801, "M")
        Execute(site.Database, "INSERT INTO PasswordListColumnSettings (PasswordListID, GenericField1_Settings) VALUES (801, @p0)", "True;;;1")
        site.AddHistory(801, New DateTime(2026, 5, 1), "jsmith", "Web01", "GenericField1=one line")
        site.AddHistory(801, New DateTime(2026, 6, 1), "jsmith", "Web01", "GenericField1=first" & vbLf & "second" & vbLf & "third")
        ' Starting chromedriver on a free port keeps the test from colliding with other listeners.
        ' The process is killed in Finally even when an assertion fails.
        Dim port As Integer = SiteFixture.FreePort()
        Dim driver As Process = Process.Start(New ProcessStartInfo("chromedriver", "--port=" & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        client.BaseAddress = New Uri("http://127.0.0.1:" & port)
        Try
            Dim session As String = Nothing
            ' ChromeDriver may not be listening yet, so creating the session is retried up to 50
            ' times. Each refused attempt throws AggregateException and waits 100 ms.
            For attempt As Integer = 1 To 50
                Try
                    ' Browser logging at ALL lets /se/log return the console errors checked at the
                    ' end. The fresh temporary profile folder keeps runs from sharing browser
                    ' state.
                    session = "/session/" & CType(WebDriver(HttpMethod.Post, "/session", New With {.capabilities = New With {.alwaysMatch = New Dictionary(Of String, Object) From {
                        {"goog:loggingPrefs", New With {.browser = "ALL"}},
                        {"goog:chromeOptions", New With {.binary = "/usr/bin/chromium", .args = {"--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run",
                            "--disable-background-networking", "--disable-component-update", "--disable-sync", "--window-size=1200,900",
                            "--user-data-dir=" & IO.Path.Combine(IO.Path.GetTempPath(), "viewhistory-chromium-" & Guid.NewGuid().ToString("N"))}}}}}}), Dictionary(Of String, Object))("sessionId")
                    Exit For
                Catch ex As AggregateException
                    Threading.Thread.Sleep(100)
                End Try
            Next

            WebDriver(HttpMethod.Post, session & "/url", New With {.url = "http://127.0.0.1:" & site.Port & "/example/open.ashx?UserID=jsmith&FirstName=John&Surname=Smith&CultureInfo=en-US&UserCultureInfo=" &
                "&PasswordListID=801&PasswordID=801&EnableCompareScreen=16&CompareScreenPasswordVisibility=1&PasswordMaskingLength=0&GuestCanCreatePasswords=False" &
                "&ImpersonatingUser=False&NavigatedFromAdministration=False&AccessReason=&PasswordFolderID=1"})
            Assert.True(WaitFor(session, "return document.getElementById('radWindow').style.width === '880px';"), "ResizeWindow sized the window")
            Dim frame As Object = WebDriver(HttpMethod.Post, session & "/element", New With {.using = "css selector", .value = "#radWindow"})
            ' Passing the element reference of #radWindow switches the context into that frame.
            ' The scripts that follow then run in the dialog's own document.
            WebDriver(HttpMethod.Post, session & "/frame", New With {.id = frame})
            Assert.True(CBool(Run(session, "return $('#GenericField1_1').height() === $('#GenericField1_2').height() && $('#GenericField1_1').height() > $('#Title1').height();")))
            ' Each div whose id ends in "1" is paired with the div whose id ends in "2". The ids
            ' of pairs whose heights differ are returned space-separated, so "" means every row
            ' lines up and a failure names the rows.
            Assert.Equal("", Run(session, "return $('[id$=Div] td div[id]').filter(function () { return this.id.slice(-1) === '1' && $(this).height() !== $('#' + this.id.slice(0, -1) + '2').height(); }).map(function () { return this.id; }).get().join(' ');"))

            ' The reply holds one entry keyed by the element identifier, so the first value is the
            ' element's id.
            Dim close As Dictionary(Of String, Object) = CType(WebDriver(HttpMethod.Post, session & "/element", New With {.using = "css selector", .value = "#CloseButton"}), Dictionary(Of String, Object))
            WebDriver(HttpMethod.Post, session & "/element/" & close.Values.First().ToString() & "/click", New Object())
            ' Switching back to the top document with a null id is needed because radWindow and
            ' status live outside the frame.
            WebDriver(HttpMethod.Post, session & "/frame", New With {.id = CType(Nothing, Object)})
            Assert.True(WaitFor(session, "return document.getElementById('radWindow').style.display === 'none' && document.getElementById('status').textContent === 'Window closed';"))

            ' Any SEVERE browser log entry fails the test.
            Dim errors = CType(WebDriver(HttpMethod.Post, session & "/se/log", New With {.type = "browser"}), Object()).Cast(Of Dictionary(Of String, Object))().
                Where(Function(entry) entry("level").ToString() = "SEVERE").Select(Function(entry) entry("message").ToString())
            Assert.Empty(errors)
            WebDriver(HttpMethod.Delete, session)
        Finally
            driver.Kill()
        End Try
    End Sub

End Class
