Imports System.Web

Namespace Passwordstate

    Public Class Audit

        ''' <summary>
        ''' Stores one audit entry with the time and the signed-in user.
        ''' </summary>
        Public Shared Sub AddAuditing(ByVal activity As String, ByVal description As String, ByVal passwordListID As String, ByVal passwordID As String)
            Database.Execute("INSERT INTO Auditing (DateTime, UserID, Activity, Description, PasswordListID, PasswordID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                             DateTime.Now, HttpContext.Current.Session("UserID"), activity, description, passwordListID, passwordID)
        End Sub

    End Class

End Namespace
