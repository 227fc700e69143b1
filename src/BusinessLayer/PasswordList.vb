Imports System.Web

Namespace Passwordstate

    Public Class PasswordList

        ''' <summary>
        ''' The options of the list in {listID} with the signed-in user's highest permission on it
        ''' (A, then M, V, G) and the group that granted it (empty when granted to the user). No row
        ''' when the list does not exist or grants the user nothing.
        ''' </summary>
        Public Shared Function QueryPasswordListAccess(ByVal values As String()) As DataTable
            Return Database.Query("SELECT l.*, acl.Permissions, COALESCE(g.SecurityGroupID, '') AS SecurityGroupID, " &
                                  "COALESCE(g.SecurityGroupName, '') AS SecurityGroupName, COALESCE(g.ADSecurityGroup, '') AS ADSecurityGroup " &
                                  "FROM PasswordLists l JOIN PasswordListACL acl ON acl.PasswordListID = l.PasswordListID " &
                                  "LEFT JOIN SecurityGroups g ON g.SecurityGroupID = acl.SecurityGroupID " &
                                  "WHERE l.PasswordListID = @p0 AND " & Database.GrantReachesUser & " " &
                                  "ORDER BY INSTR('AMVG', acl.Permissions), acl.UserID IS NULL LIMIT 1",
                                  values(0), HttpContext.Current.Session("UserID"))
        End Function

        ''' <summary>
        ''' The options of the list in {listID} with Permissions "A", for any list that exists.
        ''' </summary>
        Public Shared Function QueryPasswordListAccess_Admin(ByVal values As String()) As DataTable
            Return Database.Query("SELECT l.*, 'A' AS Permissions, '' AS SecurityGroupID, '' AS SecurityGroupName, '' AS ADSecurityGroup " &
                                  "FROM PasswordLists l WHERE l.PasswordListID = @p0", values(0))
        End Function

        ''' <summary>
        ''' The list's row of field settings, or no row when the list keeps the defaults.
        ''' </summary>
        Public Shared Function QueryPasswordListColumnSettings(ByVal passwordListID As String) As DataTable
            Return Database.Query("SELECT * FROM PasswordListColumnSettings WHERE PasswordListID = @p0", passwordListID)
        End Function

    End Class

End Namespace
