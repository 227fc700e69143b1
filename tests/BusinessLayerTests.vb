Imports System.IO
Imports System.Web
Imports Passwordstate

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class PasswordHistoryTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor's rows are written before
    ''' every test.
    ''' </summary>
    Private ReadOnly db As String = LayerDatabase("jsmith")

    Public Sub New()
        Execute(db, "INSERT INTO Users (UserID, FirstName, Surname) VALUES (@p0, @p1, @p2)", "jsmith", "John", "Smith")
        Execute(db, "INSERT INTO PasswordLists (PasswordListID, PasswordList) VALUES (1, @p0)", "Servers")
        Execute(db, "INSERT INTO Passwords (PasswordID, PasswordListID, Title) VALUES (7, 1, @p0)", "Web01")
        ' History IDs 10, 20, 30 and 40 with gaps of 10 give MAX 40 and MIN 10 for password 7.
        For id As Integer = 1 To 4
            Execute(db, "INSERT INTO PasswordsHistory (PasswordHistoryID, PasswordID, DateChanged, UserID, Title) VALUES (@p0, 7, @p1, @p2, @p3)",
                    id * 10, New DateTime(2026, id, 1), "jsmith", "Version " & id)
        Next
        ' Another password's record between them must not show.
        Execute(db, "INSERT INTO Passwords (PasswordID, PasswordListID, Title) VALUES (8, 1, @p0)", "Other")
        ' ID 25 lies between 20 and 30. If the password filter were dropped, "Next" from 30 would
        ' give 30, 25.
        Execute(db, "INSERT INTO PasswordsHistory (PasswordHistoryID, PasswordID, DateChanged, UserID, Title) VALUES (25, 8, @p0, @p1, @p2)",
                New DateTime(2026, 1, 1), "jsmith", "Other")
    End Sub

    ''' <summary>
    ''' Queries password 7 and checks every row. Max and min must be 40 and 10, not 25, and
    ''' FirstName must come from the Users join. The IDs are returned in row order, so the tests
    ''' check order as well as content.
    ''' </summary>
    Private Function Ids(ByVal navigation As String, ByVal historyID As String) As Long()
        Dim table As DataTable = PasswordHistory.CompareSharedPasswordHistory(New String() {navigation, "7", historyID})
        For Each row As DataRow In table.Rows
            Assert.Equal(40L, CLng(row("MaxPasswordHistoryID")))
            Assert.Equal(10L, CLng(row("MinPasswordHistoryID")))
            Assert.Equal("John", row("FirstName"))
        Next
        Return table.Rows.Cast(Of DataRow)().Select(Function(row) CLng(row("PasswordHistoryID"))).ToArray()
    End Function

    <Fact>
    Public Sub OpeningGivesTheTwoNewestNewestFirst()
        ' With "" the history ID is ignored and the two highest IDs come back in descending order.
        Assert.Equal(New Long() {40, 30}, Ids("", ""))
    End Sub

    <Fact>
    Public Sub NextGivesTheRecordAndTheOneJustOlderUntilTheOldest()
        ' "Next" from 30 takes IDs ≤ 30 in descending order, limited to 2: 30, 20. From 10 nothing
        ' is older, so one row is returned.
        Assert.Equal(New Long() {30, 20}, Ids("Next", "30"))
        Assert.Equal(New Long() {20, 10}, Ids("Next", "20"))
        Assert.Equal(New Long() {10}, Ids("Next", "10"))
    End Sub

    <Fact>
    Public Sub PreviousGivesTheRecordAndTheOneJustNewerOldestFirstUntilTheNewest()
        ' "Previous" from 20 takes IDs ≥ 20 in ascending order, limited to 2: 20, 30. At 40 only
        ' one row is left.
        Assert.Equal(New Long() {20, 30}, Ids("Previous", "20"))
        Assert.Equal(New Long() {30, 40}, Ids("Previous", "30"))
        Assert.Equal(New Long() {40}, Ids("Previous", "40"))
    End Sub

End Class

Public Class PasswordListAccessTests

    Private ReadOnly db As String = LayerDatabase("jsmith")

    Public Sub New()
        ' The session's user belongs to groups 5 and 6, while the second user belongs only to
        ' group 6.
        Execute(db, "INSERT INTO Users (UserID) VALUES ('jsmith'), ('akane')")
        Execute(db, "INSERT INTO SecurityGroups (SecurityGroupID, SecurityGroupName, ADSecurityGroup) VALUES (5, @p0, 1), (6, @p1, 0)", "Admins", "Operators")
        Execute(db, "INSERT INTO SecurityGroupMembership (SecurityGroupID, UserID) VALUES (5, 'jsmith'), (6, 'jsmith'), (6, 'akane')")
        ' HidePasswords differs between lists so the test can see that the l.* columns come from
        ' the requested list.
        Execute(db, "INSERT INTO PasswordLists (PasswordListID, PasswordList, HidePasswords) VALUES (1, @p0, 1), (2, @p1, 0), (3, @p2, 0)", "Servers", "Routers", "Private")
    End Sub

    ''' <summary>
    ''' Database.Command turns a Nothing userID or groupID into DBNull, so each grant goes either to
    ''' a user or to a group.
    ''' </summary>
    Private Sub Grant(ByVal listID As Integer, ByVal userID As String, ByVal groupID As Object, ByVal permission As String)
        Execute(db, "INSERT INTO PasswordListACL (PasswordListID, UserID, SecurityGroupID, Permissions) VALUES (@p0, @p1, @p2, @p3)", listID, userID, groupID, permission)
    End Sub

    <Fact>
    Public Sub TheHighestPermissionWinsWithTheGroupThatGrantedIt()
        ' INSTR('AMVG', ...) ranks A=1, M=2, V=3, G=4. The A from group 5 beats M from group 6 and
        ' the direct V. The G goes to another user and reaches nobody here. LIMIT 1 leaves one
        ' row.
        Grant(1, "jsmith", Nothing, "V")
        Grant(1, Nothing, 6, "M")
        Grant(1, Nothing, 5, "A")
        Grant(1, "akane", Nothing, "G")

        Dim table As DataTable = PasswordList.QueryPasswordListAccess(New String() {"1"})

        Assert.Equal(1, table.Rows.Count)
        Assert.Equal("A", table.Rows(0)("Permissions"))
        Assert.Equal("5", table.Rows(0)("SecurityGroupID").ToString())
        Assert.Equal("Admins", table.Rows(0)("SecurityGroupName"))
        Assert.Equal("Servers", table.Rows(0)("PasswordList"))
        Assert.True(CBool(table.Rows(0)("HidePasswords")))
    End Sub

    <Fact>
    Public Sub AGrantToTheUserHasNoGroup()
        ' M (rank 2) from the direct grant beats G (rank 4) from the group. The LEFT JOIN then
        ' finds no group, and COALESCE yields "" for the group columns.
        Grant(2, Nothing, 6, "G")
        Grant(2, "jsmith", Nothing, "M")

        Dim row As DataRow = PasswordList.QueryPasswordListAccess(New String() {"2"}).Rows(0)

        Assert.Equal("M", row("Permissions"))
        Assert.Equal("", row("SecurityGroupID").ToString())
        Assert.Equal("", row("SecurityGroupName").ToString())
    End Sub

    <Fact>
    Public Sub NoGrantOrNoListGivesNoRowButTheAdministratorQuerySeesEveryList()
        ' List 3 grants only another user, so nothing reaches the session's user. List 99 does not
        ' exist. The administrator query needs only the list to exist.
        Grant(3, "akane", Nothing, "A")

        Assert.Equal(0, PasswordList.QueryPasswordListAccess(New String() {"3"}).Rows.Count)
        Assert.Equal(0, PasswordList.QueryPasswordListAccess(New String() {"99"}).Rows.Count)
        Assert.Equal("A", PasswordList.QueryPasswordListAccess_Admin(New String() {"3"}).Rows(0)("Permissions"))
        Assert.Equal(0, PasswordList.QueryPasswordListAccess_Admin(New String() {"99"}).Rows.Count)
    End Sub

End Class

Public Class EmailTests

    <Fact>
    Public Sub ASubscriberOfTheEventOnTheListGetsOneMessageAndNobodyElse()
        ' NotifySubscribers reads the sender's first name and surname from the session, so they
        ' are set here.
        Dim db As String = LayerDatabase("jsmith")
        HttpContext.Current.Session("FirstName") = "John"
        HttpContext.Current.Session("Surname") = "Smith"
        Execute(db, "INSERT INTO Users (UserID, EmailAddress) VALUES ('akane', 'akane@localhost'), ('bwest', 'bwest@localhost'), ('cdoe', 'cdoe@localhost')")
        Execute(db, "INSERT INTO PasswordLists (PasswordListID, PasswordList) VALUES (1, 'Servers'), (2, 'Routers')")
        ' Only the first subscription matches both list 1 and "Password Viewed". The other two
        ' differ in list or in event.
        Execute(db, "INSERT INTO EmailSubscriptions (UserID, PasswordListID, EventName) VALUES ('akane', 1, @p0), ('bwest', 2, @p0), ('cdoe', 1, @p1)",
                "Password Viewed", "Password Deleted")
        Dim pickup As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data", "mail")
        ' Emptying the pickup folder first lets Single below fail if zero or several messages were
        ' written.
        If Directory.Exists(pickup) Then Directory.Delete(pickup, True)
        Directory.CreateDirectory(pickup)

        ' The reason starts with a space because the format puts {7} straight after the period.
        Email.NotifySubscribers("Password Viewed", "1", "Servers", "7", "Web01", " Reason: Audit.")

        Dim message As String = File.ReadAllText(Directory.GetFiles(pickup).Single())
        Assert.Contains("To: akane@localhost", message)
        ' The body traces the format: event, name, (UserID), 'title', (password ID), and list
        ' name, followed by the reason.
        Assert.Contains("John Smith (jsmith) - 'Web01' (password ID 7) in the password list 'Servers'. Reason: Audit.", message)
    End Sub

End Class
