' Stand-in for the commercial Telerik.Web.UI control suite, which no registry serves. It holds only
' the controls and members that the page uses, built on the plain ASP.NET controls.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    ''' <summary>Stands in for RadScriptManager: the ASP.NET ScriptManager, so that startup scripts
    ''' and the client pageLoad hook work as on the real control.</summary>
    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ''' <summary>Stands in for RadAjaxManager. It renders nothing; post-backs stay plain.</summary>
    Public Class RadAjaxManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer
    End Class

    ''' <summary>Stands in for RadAjaxPanel: renders its children in a div with the width, CSS class
    ''' and style set on it. Its post-backs are plain ones, not AJAX.</summary>
    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    ''' <summary>Stands in for RadCodeBlock: renders its children as they are.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace
