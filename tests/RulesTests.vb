Imports System.IO
Imports System.Net

''' <summary>The screen's rules, through the served site, entered through the example caller.</summary>
<Collection("Site")>
Public Class RulesTests
    Inherits SiteTests

    Public Sub New(ByVal site As SiteFixture)
        MyBase.New(site)
    End Sub

    ''' <summary>
    ''' Saves an older version titled "Old" with password old-secret and a newer one titled "New"
    ''' with password new-secret. The extra fields go on the newer one only, and SetFields applies
    ''' them in order, so the appended Password entry overrides any password among them.
    ''' </summary>
    Private Sub TwoVersions(ByVal id As Integer, ByVal ParamArray fields As String())
        site.AddHistory(id, New DateTime(2026, 5, 1, 8, 0, 0), "jsmith", "Old", "Password=old-secret")
        site.AddHistory(id, New DateTime(2026, 6, 2, 17, 5, 9), "jsmith", "New", fields.Concat({"Password=new-secret"}).ToArray())
    End Sub

    ''' <summary>
    ''' Counts every Auditing row for the password, whatever its activity. The ID is an Integer, so
    ''' joining it into the SQL needs no quoting.
    ''' </summary>
    Private Function Audits(ByVal passwordID As Integer) As Long
        Return CLng(Scalar(site.Database, "SELECT COUNT(*) FROM Auditing WHERE PasswordID = " & passwordID))
    End Function

    ''' <summary>
    ''' Counts mail files addressed to the recipient that mention the title. The fixture deletes the
    ''' folder at start, so a missing folder means no mail yet. Mails from earlier tests stay, which
    ''' is why the titles carry the password ID.
    ''' </summary>
    Private Function MailsAbout(ByVal title As String, ByVal recipient As String) As Integer
        If Not Directory.Exists(site.MailFolder) Then Return 0
        Return Directory.GetFiles(site.MailFolder).Select(AddressOf File.ReadAllText).Count(Function(mail) mail.Contains("To: " & recipient) AndAlso mail.Contains(title))
    End Function

    <Fact>
    Public Sub TheListsColumnSettingsChooseTheRowsTheirLabelsAndTypes()
        site.AddPassword(201, "M")
        ' As the asserts show, a setting's first part decides whether its row appears. Its third
        ' part replaces the default label, and an empty one keeps "Generic Field 1". With 6 as the
        ' last part, GenericField2 shows as a date.
        Execute(site.Database, "INSERT INTO PasswordListColumnSettings (PasswordListID, UserName_Settings, GenericField1_Settings, GenericField2_Settings) VALUES (201, @p0, @p1, @p2)",
                "False;;;1", "True;;;1", "True;;Server;6")
        site.AddHistory(201, New DateTime(2026, 5, 1, 8, 0, 0), "jsmith", "Web01", "GenericField2=2026-05-01")
        site.AddHistory(201, New DateTime(2026, 6, 2, 17, 5, 9), "jsmith", "Web01", "GenericField2=2026-06-02", "GenericField1=line one" & vbLf & "line <two>", "Notes=note one" & vbLf & "note <two>")
        ' With de-DE, the date 2026-06-02 shows as 02.06.2026 and the change time as 02.06.2026
        ' 17:05:09.
        browser.SignIn(201, "UserCultureInfo=de-DE")
        browser.Open()

        Assert.Null(browser.Inner("UserName1"))
        Assert.Equal("Server", browser.Inner("GenericField2Label"))
        Assert.Equal("02.06.2026", browser.Inner("GenericField2_1"))
        Assert.Equal("01.05.2026", browser.Inner("GenericField2_2"))
        Assert.Equal("02.06.2026 17:05:09", browser.Inner("DateChanged1"))
        Assert.Equal("Generic Field 1", browser.Inner("GenericField1Label"))
        Assert.Equal("line one<br />line &lt;two&gt;", browser.Inner("GenericField1_1"))
        ' Inner's pattern cannot cross a line feed. The notes keep theirs, with only the brackets
        ' encoded, so they are checked in the raw HTML; the generic field turns its line feed into
        ' <br />.
        Assert.Contains(">note one" & vbLf & "note &lt;two&gt;</", browser.Html)
    End Sub

    <Fact>
    Public Sub AListWithoutSettingsShowsTheDefaultRows()
        site.AddPassword(202, "M")
        ' GenericField1 has a value, yet with no settings row for the list only the default rows
        ' appear.
        TwoVersions(202, "GenericField1=hidden")
        browser.SignIn(202)
        browser.Open()

        For Each shown As String In {"Title1", "UserName1", "Description1", "URL1", "Password1", "ExpiryDate1", "Notes1"}
            Assert.NotNull(browser.Inner(shown))
        Next
        Assert.Null(browser.Inner("GenericField1_1"))
        Assert.Null(browser.Inner("AccountType1"))
    End Sub

    <Fact>
    Public Sub MaskedPasswordsAreShownByUnmask()
        site.AddPassword(301, "M")
        ' This third, oldest version has an empty password, so after Next the right side has no
        ' password to show.
        site.AddHistory(301, New DateTime(2026, 4, 1, 8, 0, 0), "jsmith", "Oldest", "Password=")
        TwoVersions(301)
        browser.SignIn(301, "CompareScreenPasswordVisibility=2")
        browser.Open()
        ' Visibility 2 with the default masking length of 0 masks each side with ten asterisks.
        Assert.Equal("**********", browser.Inner("Password1"))
        Assert.Equal("**********", browser.Inner("Password2"))
        Assert.Contains("<a id=""UnmaskButton""", browser.Html)

        browser.PostBack("UnmaskButton")
        Assert.Equal("new-secret", browser.Inner("Password1"))
        Assert.Equal("old-secret", browser.Inner("Password2"))

        ' Next shifts the pair to Old on the left and Oldest on the right. Unmask is pressed again
        ' before checking, and the empty password shows as &nbsp;.
        browser.PostBack("NextButton")
        browser.PostBack("UnmaskButton")
        Assert.Equal("old-secret", browser.Inner("Password1"))
        Assert.Equal("&nbsp;", browser.Inner("Password2"))
    End Sub

    <Fact>
    Public Sub VisibilityThreeHidesThePasswordsAndHidePasswordsMasksThemForViewers()
        site.AddPassword(302, "V", "HidePasswords=1")
        TwoVersions(302)
        ' The user has permission V on a list with HidePasswords=1. Visibility 3 leaves out the
        ' password row and records no view.
        browser.SignIn(302, "CompareScreenPasswordVisibility=3")
        browser.Open()
        Assert.Null(browser.Inner("Password1"))
        Assert.Equal(0, Audits(302))

        ' Each SignIn starts from the defaults, so visibility is back to 1 here. A masking length
        ' of 4 gives four asterisks, and this viewer gets no Unmask link.
        browser.SignIn(302, "PasswordMaskingLength=4")
        browser.Open()
        Assert.Equal("****", browser.Inner("Password1"))
        Assert.DoesNotContain("<a id=""UnmaskButton""", browser.Html)

        browser.SignIn(302, "CompareScreenPasswordVisibility=2")
        browser.Open()
        Assert.Equal("**********", browser.Inner("Password1"))
        Assert.DoesNotContain("new-secret", browser.Html)
        Assert.DoesNotContain("<a id=""UnmaskButton""", browser.Html)
    End Sub

    <Fact>
    Public Sub ACheckedOutPasswordShowsOnlyToWhoHasItAndIsNotRecordedAsViewed()
        site.AddPassword(303, "M")
        ' Akane needs and holds the checkout and subscribes to views of this list, so any view
        ' record or mail would show up below.
        Execute(site.Database, "UPDATE Passwords SET RequiresCheckout = 1, CheckOutUserID = 'akane' WHERE PasswordID = 303")
        Execute(site.Database, "INSERT INTO EmailSubscriptions (UserID, PasswordListID, EventName) VALUES ('akane', 303, 'Password Viewed')")
        TwoVersions(303)
        browser.SignIn(303)
        browser.Open()
        Assert.Equal("Checkout Option Prevents Viewing Password Values", browser.Inner("Password1"))
        Assert.Equal("Checkout Option Prevents Viewing Password Values", browser.Inner("Password2"))

        browser.SignIn(303, "CompareScreenPasswordVisibility=2")
        browser.Open()
        Assert.DoesNotContain("new-secret", browser.Html)
        browser.PostBack("UnmaskButton")
        Assert.Equal("Checkout Option Prevents Viewing Password Values", browser.Inner("Password1"))
        ' Signing in again returns visibility to the default of 1 before the checkout passes to
        ' jsmith.
        browser.SignIn(303)

        Execute(site.Database, "UPDATE Passwords SET CheckOutUserID = 'jsmith' WHERE PasswordID = 303")
        browser.Open()
        Assert.Equal("new-secret", browser.Inner("Password1"))
        ' Seeing the value as the checkout holder adds no audit, sends akane no mail and leaves
        ' out the grid-refresh script, unlike the opening in the next test.
        Assert.Equal(0, Audits(303))
        Assert.Equal(0, MailsAbout("Password 303", "akane@localhost"))
        Assert.DoesNotContain("refreshPasswordsGrid", browser.Html)
    End Sub

    <Fact>
    Public Sub OpeningRecordsThePasswordAsViewedAndTellsTheListsSubscribers()
        site.AddPassword(401, "M")
        site.AddPassword(402, "M")
        ' Akane subscribes to list 401 and jsmith only to 402, so the mail follows the list that
        ' was viewed.
        Execute(site.Database, "INSERT INTO EmailSubscriptions (UserID, PasswordListID, EventName) VALUES ('akane', 401, @p0), ('jsmith', 402, @p0)", "Password Viewed")
        TwoVersions(401)
        browser.SignIn(401, "AccessReason=Monthly check")
        browser.Open()

        Assert.Equal(1L, Audits(401))
        ' The text comes from the fixture's Users names, the Passwords row's title, user name and
        ' description, and the AccessReason setting.
        Assert.Equal("John Smith (jsmith) viewed the password for 'Password 401' (List 401). (Title = Password 401, UserName = administrator, Description = Web server). Reason: Monthly check.",
                     Scalar(site.Database, "SELECT Description FROM Auditing WHERE PasswordID = 401 AND Activity = 'Password Viewed' AND UserID = 'jsmith'"))
        Assert.Equal(1, MailsAbout("Password 401", "akane@localhost"))
        Assert.Equal(0, MailsAbout("Password 401", "jsmith@localhost"))
        Assert.Contains("top.frames['shell_frame'].refreshPasswordsGrid('');", browser.Html)
    End Sub

    <Fact>
    Public Sub TheChecksSendAwayWhoMayNotSeeTheScreen()
        ' A new session that has not signed in is sent to the session-timeout page.
        browser.Open()
        Assert.Equal("/error/sessiontimeout.aspx", browser.Location)

        site.AddPassword(501, "V")
        TwoVersions(501)
        site.AddPassword(502, "")
        TwoVersions(502)
        ' Each key is a password ID plus one setting over the defaults, and an empty value means
        ' no redirect. List 502 has no ACL row for jsmith. PasswordListID=999 keeps PasswordID 501
        ' but names a missing list.
        Dim cases As New Dictionary(Of String(), String) From {
            {{"501", "ImpersonatingUser=True"}, "/error/insufficientpermissions2.aspx"},
            {{"501", "EnableCompareScreen=5"}, "/error/insufficientpermissions6.aspx"},
            {{"501", "EnableCompareScreen=0"}, "/error/insufficientpermissions6.aspx"},
            {{"501", "EnableCompareScreen=1"}, ""},
            {{"501", "PasswordListID=999"}, "/error/recordnotfound.aspx"},
            {{"502", "EnableCompareScreen=1"}, "/error/insufficientpermissions.aspx"},
            {{"502", "NavigatedFromAdministration=True"}, ""}}
        For Each check In cases
            browser.SignIn(CInt(check.Key(0)), check.Key(1))
            browser.Open("NavFrom=PasswordsPage&ViewPassword=true")
            ' The message names the failing case, since every case runs in this one test.
            Assert.True(check.Value = browser.Location, String.Join(" ", check.Key) & " gave " & browser.Location)
        Next
    End Sub

    <Fact>
    Public Sub AListThatAsksForAReasonSendsTheUserToGiveOne()
        site.AddPassword(503, "M", "ProvideAccessReason=1")
        TwoVersions(503)
        browser.SignIn(503)
        browser.Open("NavFrom=PasswordsPage&ViewPassword=true")
        ' The reason page is given the screen to return to and the original query.
        Assert.Equal("/passwords/shared/provideaccessreason2.aspx?NavBackTo=ViewHistory&NavFrom=PasswordsPage&ViewPassword=true", browser.Location)

        browser.Open("NavFrom=PasswordsPage&ReasonProvided=True")
        Assert.Equal(HttpStatusCode.OK, browser.Response.StatusCode)
        Assert.Equal("New", browser.Inner("Title1"))
    End Sub

    <Fact>
    Public Sub CloseForgetsTheSelectedPasswordAndClosesTheWindow()
        site.AddPassword(601, "M")
        TwoVersions(601)
        browser.SignIn(601, "PasswordFolderID=601")
        browser.Open("NavFrom=PasswordsHome")
        browser.PostBack("CloseButton")
        Assert.Contains("Close_Window();", browser.Html)

        browser.Open("NavFrom=PasswordsHome")
        ' Opening again in the same session, without a new sign-in, is now refused.
        Assert.Equal("/error/insufficientpermissions2.aspx", browser.Location)
    End Sub

    <Fact>
    Public Sub AFailureWhileFillingTheFieldsIsLoggedAndThePageStillAnswers()
        site.AddPassword(701, "M")
        ' DateChanged takes an Object, so these rows store text that is not a date.
        site.AddHistory(701, "not a date", "jsmith", "Broken")
        site.AddHistory(701, "not a date either", "jsmith", "Broken")
        ' This counts all DebugInfo rows before opening. Afterwards there must be exactly one more
        ' General Error row at level Error.
        Dim before As Long = CLng(Scalar(site.Database, "SELECT COUNT(*) FROM DebugInfo"))
        browser.SignIn(701)
        browser.Open()

        Assert.Equal(HttpStatusCode.OK, browser.Response.StatusCode)
        Assert.Equal(before + 1, CLng(Scalar(site.Database, "SELECT COUNT(*) FROM DebugInfo WHERE DebugType = 'General Error' AND Level = 'Error'")))
    End Sub

End Class
