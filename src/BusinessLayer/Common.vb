Imports System.Configuration
Imports System.Web

Namespace Passwordstate

    Public Class Common

        ''' <summary>
        ''' Sends the browser to the session error page and ends the request when nobody is signed in.
        ''' </summary>
        Public Shared Sub QuerySessionStatus(ByVal page As String)
            Dim context As HttpContext = HttpContext.Current
            If context.Session("UserID") Is Nothing OrElse context.Session("UserID").ToString() = "" Then
                context.Response.Redirect("/error/sessiontimeout.aspx", True)
            End If
        End Sub

        ''' <summary>
        ''' The head markup for the site's own styling, from the "SiteStyling" application setting.
        ''' </summary>
        Public Shared Function ReturnCSSStyling() As String
            Dim css As String = ConfigurationManager.AppSettings("SiteStyling")
            If String.IsNullOrEmpty(css) Then Return ""
            Return "<style type=""text/css"">" & css & "</style>"
        End Function

        ''' <summary>
        ''' Stored text as HTML: encoded, with its line breaks as br tags.
        ''' </summary>
        Public Shared Function DBTextToHTML(ByVal text As String) As String
            Return HttpUtility.HtmlEncode(text).Replace(vbCrLf, "<br />").Replace(vbLf, "<br />").Replace(vbCr, "<br />")
        End Function

        Public Shared Sub AddDebugInfoData(ByVal debugType As String, ByVal message As String, ByVal level As String)
            Database.Execute("INSERT INTO DebugInfo (DateTime, DebugType, Message, Level) VALUES (@p0, @p1, @p2, @p3)", DateTime.Now, debugType, message, level)
        End Sub

    End Class

End Namespace
