Imports System.Web

Namespace Passwordstate

    Public Class Password

        ''' <summary>
        ''' Sets Session RequiresCheckout and CheckOutUserID ("" when nobody has it checked out).
        ''' </summary>
        Public Shared Sub PasswordCheckOutRequired(ByVal passwordID As String)
            Dim session As SessionState.HttpSessionState = HttpContext.Current.Session
            session("RequiresCheckout") = False
            session("CheckOutUserID") = ""
            For Each row As DataRow In Database.Query("SELECT RequiresCheckout, CheckOutUserID FROM Passwords WHERE PasswordID = @p0", passwordID).Rows
                session("RequiresCheckout") = CBool(row("RequiresCheckout"))
                session("CheckOutUserID") = row("CheckOutUserID").ToString()
            Next
        End Sub

        ''' <summary>
        ''' The password's Title, UserName and Description with the name of its list: {listID, passwordID}.
        ''' </summary>
        Public Shared Function QueryPassword(ByVal values As String()) As DataTable
            Return Database.Query("SELECT p.Title, p.UserName, p.Description, l.PasswordList FROM Passwords p " &
                                  "JOIN PasswordLists l ON l.PasswordListID = p.PasswordListID " &
                                  "WHERE p.PasswordListID = @p0 AND p.PasswordID = @p1", values(0), values(1))
        End Function

        ''' <summary>
        ''' The signed-in user's Permissions on the list of the password in {passwordID}, one row for
        ''' each grant to the user or to one of the user's groups.
        ''' </summary>
        Public Shared Function QueryPasswordsACLForUser(ByVal values As String()) As DataTable
            Return Database.Query("SELECT acl.Permissions FROM Passwords p " &
                                  "JOIN PasswordListACL acl ON acl.PasswordListID = p.PasswordListID " &
                                  "WHERE p.PasswordID = @p0 AND " & Database.GrantReachesUser,
                                  values(0), HttpContext.Current.Session("UserID"))
        End Function

    End Class

End Namespace
