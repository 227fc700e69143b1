' Builds the page's top-level control tree and hooks it into the ASP.NET page lifecycle.
' FrameworkInitialize runs the base setup first, then __BuildControlTree, and only then registers
' file dependencies and turns on request validation. __BuildControlTree adds five children in
' document order: opening literal, head, middle literal, form, closing literal.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewhistory_aspx
        Inherits Global.passwords_Shared_viewhistory

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewhistory_aspx)
            ' Set on the page before any child is added, so view state for the whole tree is
            ' always encrypted.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control2()
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim middleLiteral As System.Web.UI.LiteralControl
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim closingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(openingLiteral)
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            middleLiteral = __BuildControl__control8()
            parser.AddParsedSubObject(middleLiteral)
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            closingLiteral = __BuildControl__control162()
            parser.AddParsedSubObject(closingLiteral)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
            ' __fileDependencies is a shared field passed on unchanged; this class never assigns
            ' it.
            AddWrappedFileDependencies(__fileDependencies)
            ' Called after the tree exists; it makes ASP.NET check form, query string and cookie
            ' values for dangerous input when they are first read.
            Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed constant; the page's identity for this check depends on it staying the same.
            Return 569507417
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
