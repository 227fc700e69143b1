Imports System.IO
Imports System.Net

''' <summary>The screen, through the served site, entered through the example caller.</summary>
<Collection("Site")>
Public Class OpenAndNavigateTests
    Inherits SiteTests

    Public Sub New(ByVal site As SiteFixture)
        MyBase.New(site)
    End Sub

    ''' <summary>
    ''' Three versions of one password, with GenericField1 shown under the label Server. Between the
    ''' newest two, the changer, title and field differ while the user name stays administrator.
    ''' Between the older two, only the field differs.
    ''' </summary>
    Private Sub ThreeVersions(ByVal id As Integer)
        site.AddPassword(id, "M")
        Execute(site.Database, "INSERT INTO PasswordListColumnSettings (PasswordListID, GenericField1_Settings) VALUES (@p0, 'True;;Server;1')", id)
        site.AddHistory(id, New DateTime(2026, 1, 5, 9, 0, 0), "jsmith", "Web01", "GenericField1=alpha")
        site.AddHistory(id, New DateTime(2026, 2, 10, 10, 30, 0), "jsmith", "Web01", "GenericField1=beta")
        site.AddHistory(id, New DateTime(2026, 3, 15, 14, 45, 0), "akane", "Web01 admin", "GenericField1=gamma")
    End Sub

    <Fact>
    Public Sub OpeningShowsTheTwoNewestSideBySideWithTheChangesHighlighted()
        ThreeVersions(101)
        browser.SignIn(101)
        browser.Open()

        Assert.Equal(HttpStatusCode.OK, browser.Response.StatusCode)
        ' The newest version fills the left side (1) and the one before it the right side (2), in
        ' the default en-US format.
        Assert.Equal("3/15/2026 2:45:00 PM", browser.Inner("DateChanged1"))
        Assert.Equal("2/10/2026 10:30:00 AM", browser.Inner("DateChanged2"))
        Assert.Equal("Anna Kane (akane)", browser.Inner("ChangedBy1"))
        Assert.Equal("John Smith (jsmith)", browser.Inner("ChangedBy2"))
        For Each changed As String In {"ChangedBy", "Title", "GenericField1_"}
            Assert.True(browser.Highlighted(changed & "1") AndAlso browser.Highlighted(changed & "2"), changed)
        Next
        Assert.Equal("../../images/compare_different.png", browser.ImageOf("TitleImage"))
        Assert.Equal("../../images/compare_different.png", browser.ImageOf("GenericField1Image"))
        Assert.Equal("Server", browser.Inner("GenericField1Label"))
        Assert.False(browser.Highlighted("UserName1") OrElse browser.Highlighted("UserName2"))
        Assert.Equal("../../images/compare_same.png", browser.ImageOf("UserNameImage"))
        ' Previous is disabled at the newest pair, and Next stays enabled while an older version
        ' remains.
        Assert.False(browser.Enabled("PreviousButton"))
        Assert.True(browser.Enabled("NextButton"))
    End Sub

    <Fact>
    Public Sub NextMovesToOlderRecordsAndPreviousBackToTheNewest()
        ThreeVersions(102)
        browser.SignIn(102)
        browser.Open()

        ' Next moves both sides one version older, to 2/10 and 1/5. Both are titled Web01, so only
        ' the field is highlighted, and Next is disabled.
        browser.PostBack("NextButton")
        Assert.Equal("2/10/2026 10:30:00 AM", browser.Inner("DateChanged1"))
        Assert.Equal("1/5/2026 9:00:00 AM", browser.Inner("DateChanged2"))
        Assert.False(browser.Highlighted("Title1"))
        Assert.True(browser.Highlighted("GenericField1_1"))
        Assert.True(browser.Enabled("PreviousButton"))
        Assert.False(browser.Enabled("NextButton"))

        ' Previous moves back one version, to the newest pair.
        browser.PostBack("PreviousButton")
        Assert.Equal("3/15/2026 2:45:00 PM", browser.Inner("DateChanged1"))
        Assert.Equal("2/10/2026 10:30:00 AM", browser.Inner("DateChanged2"))
        Assert.True(browser.Highlighted("Title1"))
        Assert.False(browser.Enabled("PreviousButton"))
        Assert.True(browser.Enabled("NextButton"))
    End Sub

    <Fact>
    Public Sub OneRecordFillsTheLeftSideAndNoRecordIsNotFound()
        site.AddPassword(103, "M")
        site.AddHistory(103, New DateTime(2026, 4, 1, 8, 0, 0), "jsmith", "Only")
        browser.SignIn(103)
        browser.Open()
        ' A single version fills the left side, the right side says there is none, and both
        ' buttons are disabled.
        Assert.Equal("Only", browser.Inner("Title1"))
        Assert.Equal("No previous record to display", browser.Inner("DateChanged2"))
        Assert.False(browser.Enabled("PreviousButton"))
        Assert.False(browser.Enabled("NextButton"))

        ' A password with no history at all is sent to historynotfound.
        site.AddPassword(104, "M")
        browser.SignIn(104)
        browser.Open()
        Assert.Equal("/error/historynotfound.aspx", browser.Location)
    End Sub

End Class
