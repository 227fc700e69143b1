Imports System.Web
Imports System.Web.SessionState

''' <summary>
''' Example caller of the Compare Password History screen. In the full application the sign-in
''' screen and the passwords grid put the signed-in user, the selected password and the system
''' settings into the session, then open the screen in a window. This handler plays that part: it
''' copies those values from its query string into the session and answers with a page that opens
''' the screen in a window (an iframe), beside a frame named shell_frame that offers the grid's
''' refreshPasswordsGrid. The window's radWindow object stands in for the client side of the
''' RadWindow that the passwords grid opens the screen in.
''' </summary>
Public Class ExampleCaller
    Implements IHttpHandler, IRequiresSessionState

    Private Shared ReadOnly SessionKeys As String() = {"UserID", "FirstName", "Surname", "CultureInfo", "UserCultureInfo",
        "PasswordListID", "PasswordID", "EnableCompareScreen", "CompareScreenPasswordVisibility", "PasswordMaskingLength",
        "GuestCanCreatePasswords", "ImpersonatingUser", "NavigatedFromAdministration", "AccessReason", "PasswordFolderID"}

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        For Each key As String In SessionKeys
            If context.Request.QueryString(key) IsNot Nothing Then context.Session(key) = context.Request.QueryString(key)
        Next

        context.Response.ContentType = "text/html"
        context.Response.Write(
            "<!DOCTYPE html>" & vbCrLf &
            "<html><head><title>Example caller</title><link rel=""icon"" href=""data:,"" /></head><body>" & vbCrLf &
            "<iframe name=""shell_frame"" style=""display: none;"" srcdoc=""<script>function refreshPasswordsGrid(arg) { top.document.getElementById('status').textContent = 'Passwords grid refreshed'; }</script>""></iframe>" & vbCrLf &
            "<p id=""status""></p>" & vbCrLf &
            "<iframe id=""radWindow"" src=""/passwords/shared/viewhistory.aspx?NavFrom=PasswordsPage"" style=""position: absolute; border: 1px solid #999; width: 600px; height: 400px;""></iframe>" & vbCrLf &
            "<script>" & vbCrLf &
            "var frame = document.getElementById('radWindow');" & vbCrLf &
            "frame.radWindow = {" & vbCrLf &
            "    set_height: function (height) { frame.style.height = height + 'px'; }," & vbCrLf &
            "    set_width: function (width) { frame.style.width = width + 'px'; }," & vbCrLf &
            "    center: function () { frame.style.left = Math.max(0, (window.innerWidth - frame.offsetWidth) / 2) + 'px'; frame.style.top = Math.max(0, (window.innerHeight - frame.offsetHeight) / 2) + 'px'; }," & vbCrLf &
            "    close: function (argument) { frame.style.display = 'none'; document.getElementById('status').textContent = 'Window closed'; }" & vbCrLf &
            "};" & vbCrLf &
            "</script>" & vbCrLf &
            "</body></html>")
    End Sub

End Class
