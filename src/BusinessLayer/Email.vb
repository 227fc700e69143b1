Imports System.Configuration
Imports System.IO
Imports System.Net.Configuration
Imports System.Net.Mail
Imports System.Web

Namespace Passwordstate

    Public Class Email

        ''' <summary>
        ''' Sends one e-mail to each user subscribed to the event on the list, saying what the
        ''' signed-in user did to which password, with the reason given. The SMTP settings, the
        ''' sender among them, come from the configuration; a pickup folder given there as a
        ''' relative path lies under the application's folder.
        ''' </summary>
        Public Shared Sub NotifySubscribers(ByVal eventName As String, ByVal passwordListID As String, ByVal passwordList As String, ByVal passwordID As String, ByVal title As String, ByVal reason As String)
            Dim session As SessionState.HttpSessionState = HttpContext.Current.Session
            Dim subscribers As DataTable = Database.Query("SELECT u.EmailAddress FROM EmailSubscriptions s JOIN Users u ON u.UserID = s.UserID " &
                                                          "WHERE s.PasswordListID = @p0 AND s.EventName = @p1 AND u.EmailAddress <> ''", passwordListID, eventName)
            If subscribers.Rows.Count = 0 Then Return

            Dim body As String = String.Format("{0}: {1} {2} ({3}) - '{4}' (password ID {5}) in the password list '{6}'.{7}",
                                               eventName, session("FirstName"), session("Surname"), session("UserID"), title, passwordID, passwordList, reason)
            Dim settings As SmtpSection = CType(ConfigurationManager.GetSection("system.net/mailSettings/smtp"), SmtpSection)
            Using client As New SmtpClient()
                ' Mono's SmtpClient takes the host and sender from the configuration, but not the delivery method.
                client.DeliveryMethod = settings.DeliveryMethod
                If settings.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory Then
                    client.PickupDirectoryLocation = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, settings.SpecifiedPickupDirectory.PickupDirectoryLocation)
                End If
                For Each row As DataRow In subscribers.Rows
                    Using message As New MailMessage()
                        message.To.Add(row("EmailAddress").ToString())
                        message.Subject = eventName & " - " & title
                        message.Body = body
                        client.Send(message)
                    End Using
                Next
            End Using
        End Sub

    End Class

End Namespace
