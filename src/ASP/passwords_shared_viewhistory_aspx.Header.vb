Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    ''' <summary>
    ''' The front part of the page class: its constructor, the Page Inspector hook and the builders
    ''' for the markup from the top of the file to the first row of the comparison table.
    ''' </summary>
    Partial Public Class passwords_shared_viewhistory_aspx
        Inherits Global.passwords_Shared_viewhistory

        ''' <summary>
        ''' Set by the first constructor call and never cleared, so only that first instance assigns
        ''' __fileDependencies; every later instance skips the branch.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' DebuggerNonUserCode marks the member as non-user code, so a debugger set to Just My Code
        ''' steps over it and its builder siblings.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            ' The base page named in the Inherits clause is fully constructed before the virtual
            ' path is set.
            MyBase.New()
            ' Makes every ~/ URL of the page resolve from where the page lives in the site.
            AppRelativeVirtualPath = "~/passwords/shared/viewhistory.aspx"
            ' The check and the set are separate steps on a Shared flag, and the dependency call
            ' sits between them.
            If Not __initialized Then
                ' The one-element array holds the page's own markup path, the same value as
                ' AppRelativeVirtualPath. GetWrappedFileDependencies turns those virtual paths
                ' into the dependency object that ASP.NET keeps for the page.
                __fileDependencies = GetWrappedFileDependencies(New String() {"~/passwords/shared/viewhistory.aspx"})
                ' The flag is raised only after the assignment succeeds. If
                ' GetWrappedFileDependencies throws, the flag stays False and the next instance
                ' tries again.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' The page is marked AutoEventWireup="false": its handlers are joined by Handles clauses
        ''' alone, so Page_Load is not wired a second time by its name.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The hook that Visual Studio's Page Inspector reads to map each control back to its markup.
        ''' Nothing here reads it. The builders call it both with one array and with its five values.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
        End Sub

        ''' <summary>
        ''' Emits everything before the head: two blank lines, the doctype and the opening html tag.
        ''' A LiteralControl writes its text to the response verbatim, with no encoding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' An Object array passed to a ParamArray of Object is taken as the parameter array
            ' itself, not wrapped in a new one. This call and a call listing the five values
            ' separately therefore arrive identically.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 210, 68, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the stylesheet link as a server control so its ~ Href is resolved against the
        ''' application when rendered, unlike the literal script paths that follow.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            ' HtmlLink exposes only Href as a property. rel and type go in as raw attributes
            ' through IAttributeAccessor and render exactly as written.
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 310, 81, False})
            Return link
        End Function

        ''' <summary>
        ''' These src values are plain text inside a literal, so they are not resolved. Being
        ''' root-relative, they point at the host's root whatever the application's virtual path is.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As LiteralControl
            ' Both scripts load before the inline script block added at the end of the head, whose
            ' functions call jQuery's $.
            Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8692.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 391, 172, True})
            Return literal
        End Function

        ''' <summary>
        ''' The title element is created with no text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            Dim title As New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 563, 15, False})
            Return title
        End Function

        ''' <summary>
        ''' Adds an empty Literal to the head, between the title and the page's own styles. Storing
        ''' it in the litHead field is what gives the page's other code a reference to it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim literal As New Literal()
            ' The field is assigned before anything else, so it points at the control as soon as
            ' the builder returns.
            litHead = literal
            literal.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 578, 43, False})
            Return literal
        End Function

        ''' <summary>
        ''' The column classes set the comparison table's widths. fieldColumn is 140 + 10 padding =
        ''' 150px. recordColumn is 300 + 3 + 3 padding + 1 + 1 border = 308px. spacerColumn is 20 +
        ''' 5 padding = 25px. Changing any of them shifts the header row built further down, which
        ''' uses fixed pixel widths of its own.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
            "<style type=""text/css"">" & vbCrLf &
            "html,body,form " & vbCrLf &
            "{ " & vbCrLf &
            "    /* We need to change the autoflow here compare to stylesheet-7000.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf &
            "        To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf &
            vbTab & "overflow: auto; " & vbCrLf &
            vbTab & "padding: 0;" & vbCrLf &
            "    margin: 0;" & vbCrLf &
            "    height: 100%; " & vbCrLf &
            "} " & vbCrLf &
            vbCrLf &
            ".fieldColumn " & vbCrLf &
            "{" & vbCrLf &
            "    float: left; " & vbCrLf &
            "    width: 140px; " & vbCrLf &
            "    text-align: right;" & vbCrLf &
            "    padding-right: 10px;" & vbCrLf &
            "}" & vbCrLf &
            vbCrLf &
            ".recordColumn " & vbCrLf &
            "{" & vbCrLf &
            "    float: left; " & vbCrLf &
            "    width: 300px; " & vbCrLf &
            "    padding-left: 3px;" & vbCrLf &
            "    padding-right: 3px;" & vbCrLf &
            "    background-color: #f5f6f7;" & vbCrLf &
            "    border-left: 1px solid #e5e5e5;" & vbCrLf &
            "    border-right: 1px solid #e5e5e5;" & vbCrLf &
            "}" & vbCrLf &
            ".spacerColumn " & vbCrLf &
            "{" & vbCrLf &
            "    float: left; " & vbCrLf &
            "    width: 20px;" & vbCrLf &
            "    padding-left: 5px;" & vbCrLf &
            "}" & vbCrLf &
            "</style>" & vbCrLf &
            "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 621, 818, True})
            Return literal
        End Function

        ''' <summary>
        ''' The script relies on ASP.NET AJAX calling a global function named pageLoad after the
        ''' first load and after every partial postback. Each time, pageLoad copies each field's
        ''' measured height onto both of its record cells, so the two records stay the same height
        ''' after updates too.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            ' Heights are the measured div plus 7: a 40px NotesDiv makes Notes1 and Notes2 both
            ' 47px. ResizeWindow sums offsetLeft and offsetTop minus scrolling up the offsetParent
            ' chain to find bottomPositionDiv's top. With a 700px browser and top 500, 600 ≤ 700
            ' gives a window height of 650. With top 650, 750 > 700 switches overflow to auto and
            ' gives 680. The width is then fixed at 880 and the window is centred.
            Dim literal As New LiteralControl(vbCrLf &
            "<script type=""text/javascript"">" & vbCrLf &
            vbCrLf &
            "    function pageLoad() {" & vbCrLf &
            vbCrLf &
            "        //When the page loads, we need to ensure both comparison fields are of the same height, otherwise there will be a white background displayed for the shortest field" & vbCrLf &
            "        //For this code to work, each of the asp:label's must have their height property set" & vbCrLf &
            vbCrLf &
            "        var ChangedByHeight = $('#ChangedByDiv').height() + 7;" & vbCrLf &
            "        var TitleHeight = $('#TitleDiv').height() + 7;" & vbCrLf &
            "        var UserNameHeight = $('#UserNameDiv').height() + 7;" & vbCrLf &
            "        var DescriptionHeight = $('#DescriptionDiv').height() + 7;" & vbCrLf &
            "        var GenericField1Height = $('#GenericField1Div').height() + 7;" & vbCrLf &
            "        var GenericField2Height = $('#GenericField2Div').height() + 7;" & vbCrLf &
            "        var GenericField3Height = $('#GenericField3Div').height() + 7;" & vbCrLf &
            "        var GenericField4Height = $('#GenericField4Div').height() + 7;" & vbCrLf &
            "        var GenericField5Height = $('#GenericField5Div').height() + 7;" & vbCrLf &
            "        var GenericField6Height = $('#GenericField6Div').height() + 7;" & vbCrLf &
            "        var GenericField7Height = $('#GenericField7Div').height() + 7;" & vbCrLf &
            "        var GenericField8Height = $('#GenericField8Div').height() + 7;" & vbCrLf &
            "        var GenericField9Height = $('#GenericField9Div').height() + 7;" & vbCrLf &
            "        var GenericField10Height = $('#GenericField10Div').height() + 7;" & vbCrLf &
            "        var AccountTypeHeight = $('#AccountTypeDiv').height() + 7;" & vbCrLf &
            "        var URLHeight = $('#URLDiv').height() + 7;" & vbCrLf &
            "        var PasswordHeight = $('#PasswordDiv').height() + 7;" & vbCrLf &
            "        var ExpiryDateHeight = $('#ExpiryDateDiv').height() + 7;" & vbCrLf &
            "        var NotesHeight = $('#NotesDiv').height() + 7;" & vbCrLf &
            vbCrLf &
            "        $('#ChangedBy1').height(ChangedByHeight);" & vbCrLf &
            "        $('#ChangedBy2').height(ChangedByHeight);" & vbCrLf &
            "        $('#Title1').height(TitleHeight);" & vbCrLf &
            "        $('#Title2').height(TitleHeight);" & vbCrLf &
            "        $('#UserName1').height(UserNameHeight);" & vbCrLf &
            "        $('#UserName2').height(UserNameHeight);" & vbCrLf &
            "        $('#Description1').height(DescriptionHeight);" & vbCrLf &
            "        $('#Description2').height(DescriptionHeight);" & vbCrLf &
            "        $('#GenericField1_1').height(GenericField1Height);" & vbCrLf &
            "        $('#GenericField1_2').height(GenericField1Height);" & vbCrLf &
            "        $('#GenericField2_1').height(GenericField2Height);" & vbCrLf &
            "        $('#GenericField2_2').height(GenericField2Height);" & vbCrLf &
            "        $('#GenericField3_1').height(GenericField3Height);" & vbCrLf &
            "        $('#GenericField3_2').height(GenericField3Height);" & vbCrLf &
            "        $('#GenericField4_1').height(GenericField4Height);" & vbCrLf &
            "        $('#GenericField4_2').height(GenericField4Height);" & vbCrLf &
            "        $('#GenericField5_1').height(GenericField5Height);" & vbCrLf &
            "        $('#GenericField5_2').height(GenericField5Height);" & vbCrLf &
            "        $('#GenericField6_1').height(GenericField6Height);" & vbCrLf &
            "        $('#GenericField6_2').height(GenericField6Height);" & vbCrLf &
            "        $('#GenericField7_1').height(GenericField7Height);" & vbCrLf &
            "        $('#GenericField7_2').height(GenericField7Height);" & vbCrLf &
            "        $('#GenericField8_1').height(GenericField8Height);" & vbCrLf &
            "        $('#GenericField8_2').height(GenericField8Height);" & vbCrLf &
            "        $('#GenericField9_1').height(GenericField9Height);" & vbCrLf &
            "        $('#GenericField9_2').height(GenericField9Height);" & vbCrLf &
            "        $('#GenericField10_1').height(GenericField10Height);" & vbCrLf &
            "        $('#GenericField10_2').height(GenericField10Height);" & vbCrLf &
            "        $('#AccountType1').height(AccountTypeHeight);" & vbCrLf &
            "        $('#AccountType2').height(AccountTypeHeight);" & vbCrLf &
            "        $('#URL1').height(URLHeight);" & vbCrLf &
            "        $('#URL2').height(URLHeight);" & vbCrLf &
            "        $('#Password1').height(PasswordHeight);" & vbCrLf &
            "        $('#Password2').height(PasswordHeight);" & vbCrLf &
            "        $('#ExpiryDate1').height(ExpiryDateHeight);" & vbCrLf &
            "        $('#ExpiryDate2').height(ExpiryDateHeight);" & vbCrLf &
            "        $('#Notes1').height(NotesHeight);" & vbCrLf &
            "        $('#Notes2').height(NotesHeight);" & vbCrLf &
            "        " & vbCrLf &
            "        //Now that we have resized all the divs, we can resize the window" & vbCrLf &
            "        ResizeWindow();" & vbCrLf &
            vbCrLf &
            "    }" & vbCrLf &
            "        " & vbCrLf &
            "    function getOffset(el) {" & vbCrLf &
            "        var _x = 0;" & vbCrLf &
            "        var _y = 0;" & vbCrLf &
            "        while (el && !isNaN(el.offsetLeft) && !isNaN(el.offsetTop)) {" & vbCrLf &
            "            _x += el.offsetLeft - el.scrollLeft;" & vbCrLf &
            "            _y += el.offsetTop - el.scrollTop;" & vbCrLf &
            "            el = el.offsetParent;" & vbCrLf &
            "        }" & vbCrLf &
            "        return { top: _y, left: _x };" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    function ResizeWindow() {" & vbCrLf &
            "        //Get the Rad Window" & vbCrLf &
            "        var oWindow = GetRadWindow();" & vbCrLf &
            "        var BrowserHeight = $(window.top).height();" & vbCrLf &
            "            var x = getOffset(document.getElementById('bottomPositionDiv')).top;" & vbCrLf &
            "            var height = x + 100;" & vbCrLf &
            vbCrLf &
            "            if (height > BrowserHeight) {" & vbCrLf &
            "                //Since the RadWindow is higher than the browser window, we need to allow overflow to occur" & vbCrLf &
            "                changecss('html', 'overflow', 'auto')" & vbCrLf &
            "                changecss('body', 'overflow', 'auto')" & vbCrLf &
            "                changecss('form', 'overflow', 'auto')" & vbCrLf &
            "                oWindow.set_height(BrowserHeight - 20);" & vbCrLf &
            "            }" & vbCrLf &
            "            else {" & vbCrLf &
            "                var x = getOffset(document.getElementById('bottomPositionDiv')).top;" & vbCrLf &
            "                oWindow.set_height(x + 150);" & vbCrLf &
            "            }" & vbCrLf &
            vbCrLf &
            "            oWindow.set_width(880);" & vbCrLf &
            "            oWindow.center();" & vbCrLf &
            "    }" & vbCrLf &
            "        " & vbCrLf &
            "    //This code is used to provide a reference to the radwindow ""wrapper""" & vbCrLf &
            "    function GetRadWindow() {" & vbCrLf &
            "        var oWindow = null;" & vbCrLf &
            "        if (window.radWindow) oWindow = window.radWindow;" & vbCrLf &
            "        else if (window.frameElement.radWindow) oWindow = window.frameElement.radWindow;" & vbCrLf &
            "        return oWindow;" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    function Close_Window() {" & vbCrLf &
            "        var oWindow = GetRadWindow();" & vbCrLf &
            "        oWindow.close(""Confirmed"");" & vbCrLf &
            "    }" & vbCrLf &
            vbTab & vbCrLf &
            vbTab & "</script>" & vbCrLf &
            vbTab)
            ' GetRadWindow looks for the hosting RadWindow on window.radWindow first, then on the
            ' iframe element that holds the page. Close_Window passes "Confirmed" as the close
            ' argument, which the window's client close handler can read.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1495, 5518, True})
            Return literal
        End Function

        ''' <summary>
        ''' Wraps the inline script so it enters the head as a single server control. The control is
        ''' stored in the RadCodeBlock2 field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
            Dim block As New RadCodeBlock()
            RadCodeBlock2 = block
            block.ID = "RadCodeBlock2"
            ' AddParsedSubObject belongs to IParserAccessor, hence the cast. On a Control it
            ' appends to Controls, so the order of these calls is the render order.
            Dim parser As IParserAccessor = block
            parser.AddParsedSubObject(__BuildControl__control7())
            Me.__PageInspector_SetTraceData(New Object() {block, Nothing, 1439, 5597, False})
            Return block
        End Function

        ''' <summary>
        ''' The head keeps no whitespace-only text, so its children are only the stylesheet link, the
        ''' script tags, the title, litHead, the page's own styles and the script block.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' HtmlHead is built with the tag name head. Once initialised as the page's head, it is
            ' what Page.Header refers to.
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            ' The stylesheet link renders before the page's inline styles, so the inline rules for
            ' html, body and form come later and take precedence when specificity is equal.
            parser.AddParsedSubObject(__BuildControl__control3())
            parser.AddParsedSubObject(__BuildControl__control4())
            parser.AddParsedSubObject(__BuildControl__control5())
            parser.AddParsedSubObject(__BuildControllitHead())
            parser.AddParsedSubObject(__BuildControl__control6())
            parser.AddParsedSubObject(__BuildControlRadCodeBlock2())
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 278, 6767, False})
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7045, 14, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7091, 2, True})
            Return literal
        End Function

        ''' <summary>
        ''' The script manager is placed in the body ahead of the ajax manager, which depends on a
        ''' script manager being on the page. It also loads the ASP.NET AJAX client library that
        ''' invokes pageLoad.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim manager As New RadScriptManager()
            RadScriptManager1 = manager
            manager.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout on a script manager is in seconds, so partial postbacks may run
            ' for up to an hour before the client stops waiting.
            manager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {manager, Nothing, 7093, 119, False})
            Return manager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7212, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim manager As New RadAjaxManager()
            RadAjaxManager1 = manager
            manager.ID = "RadAjaxManager1"
            ' Uses the same timeout value as the script manager, so the two managers agree.
            manager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {manager, Nothing, 7218, 119, False})
            Return manager
        End Function

        ''' <summary>
        ''' Opens the outer layout table and the page container. The table's 860px width leaves 20px
        ''' of slack inside the 880px that ResizeWindow gives the RadWindow.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
            vbCrLf &
            "    <table id=""layoutTable"" cellpadding=""0"" cellspacing=""0"" border=""0"" style=""position: absolute; width: 860px;"">" & vbCrLf &
            "    <tr>" & vbCrLf &
            "    <td valign=""top"">" & vbCrLf &
            vbCrLf &
            "    <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf &
            "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7337, 259, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the inner containers and the title div. The title div is closed by control13's
        ''' text, after Image2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
            "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf &
            "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
            "    <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7682, 150, True})
            Return literal
        End Function

        ''' <summary>
        ''' Image shown in the title line before the heading text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim image As New WebControls.Image()
            Image2 = image
            ' The page's stylesheet-theme skin is applied before the properties below are set, so
            ' ImageUrl and ImageAlign override any value the skin sets.
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/black-history-16.png"
            image.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 7832, 103, False})
            Return image
        End Function

        ''' <summary>
        ''' The dark grey named in the instructions matches the #353535 background of the sample.
        ''' The wrapper div it opens hides overflow, so content wider than 100% is clipped rather
        ''' than scrolled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;&nbsp;Compare Password History</div> " & vbCrLf &
            "    <div class=""line"" style=""width: 250px;""></div>  " & vbCrLf &
            "        <br />" & vbCrLf &
            "        <div style=""display: inline;"">" & vbCrLf &
            "            Please use the navigation buttons below to cycle through the history records. All changes are highlighted in <div style=""display: inline; font-weight: bold; color: White; background-color: #353535;"">Dark Grey</div>." & vbCrLf &
            "        </div>" & vbCrLf &
            "         <br /><br />" & vbCrLf &
            "        <div id=""wrapper"" style=""width: 100%; height: 100%; text-align: left; overflow: hidden;"">" & vbCrLf &
            vbCrLf &
            "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7935, 536, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8554, 14, True})
            Return literal
        End Function

        ''' <summary>
        ''' Header row widths, from left to right. The empty cell is 165px. The first date cell is
        ''' 275px. The spacer takes its inline width of 25px plus the class's 5px padding, making
        ''' 30px. The second date cell is 275 + 25 padding = 300px. The total is 770px.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
            "                <div style=""float: left; width: 165px; height: 20px;""></div>" & vbCrLf &
            "                <div style=""float: left; width: 275px; height: 20px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8625, 150, True})
            Return literal
        End Function

        ''' <summary>
        ''' The label starts with empty text, so the header shows no date until code sets it through
        ''' the DateChanged1 field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDateChanged1() As Label
            Dim label As New Label()
            DateChanged1 = label
            ' The skin is applied before ID and Text are set, so those explicit values win over
            ' the skin.
            label.ApplyStyleSheetSkin(Me)
            label.ID = "DateChanged1"
            label.Text = ""
            ' The inline style colour and weight are written onto the rendered span. They are
            ' separate from the css classes used by the comparison columns.
            CType(label, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
            Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 8775, 107, False})
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As LiteralControl
            Dim literal As New LiteralControl("</div>" & vbCrLf &
            "                <div class=""spacerColumn"" style=""width: 25px;"">&nbsp;</div>" & vbCrLf &
            "                <div style=""float: left; width: 275px; height: 20px; padding-left: 25px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8882, 175, True})
            Return literal
        End Function

        ''' <summary>
        ''' Twin of DateChanged1 for the right-hand record. It starts empty and is reachable through
        ''' the DateChanged2 field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDateChanged2() As Label
            Dim label As New Label()
            DateChanged2 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "DateChanged2"
            label.Text = ""
            CType(label, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
            Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 9057, 107, False})
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As LiteralControl
            Dim literal As New LiteralControl("</div>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9164, 20, True})
            Return literal
        End Function

        ''' <summary>
        ''' The row above the comparison table that shows when each of the two records was changed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHeaderDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            HeaderDiv = div
            div.ID = "HeaderDiv"
            ' The 20px height matches each inner cell's height, so the floats sit on one line
            ' above the table.
            CType(div, IAttributeAccessor).SetAttribute("style", "height: 20px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control15())
            parser.AddParsedSubObject(__BuildControlDateChanged1())
            parser.AddParsedSubObject(__BuildControl__control16())
            parser.AddParsedSubObject(__BuildControlDateChanged2())
            parser.AddParsedSubObject(__BuildControl__control17())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 8568, 622, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9190, 16, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the comparison table with a cap row. The cap div is 306px plus 1px borders on each
        ''' side, 308px, the full recordColumn box. Its -4px margin cancels the cell's 3px padding
        ''' and 1px border, so the cap lines up with the column's outer edge. The spacer cell is
        ''' left open for Image4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
            "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf &
            "                    <tr>" & vbCrLf &
            "                        <td style=""vertical-align: top;"" class=""fieldColumn"">&nbsp;</td>" & vbCrLf &
            "                        <td style=""vertical-align: top;"" class=""recordColumn""><div style=""margin-left: -4px; width: 306px; height: 5px; border-top: 1px solid #e5e5e5; border-left: 1px solid #e5e5e5; border-right: 1px solid #e5e5e5; background-color: #f5f6f7;""></div></td>" & vbCrLf &
            "                        <td style=""vertical-align: top;"" class=""spacerColumn""><div style=""width: 20px; padding-left: 5px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9265, 593, True})
            Return literal
        End Function

        ''' <summary>
        ''' A 1×1 pixel spacer image placed inside the spacer cell. ImageAlign TextTop aligns it
        ''' with the top of the surrounding text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage4() As WebControls.Image
            Dim image As New WebControls.Image()
            Image4 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image4"
            ' Width and Height are set as pixel units, so they render as 1px attributes whatever
            ' the image file's own size.
            image.Width = New Unit(1.0R, UnitType.Pixel)
            image.Height = New Unit(1.0R, UnitType.Pixel)
            image.ImageUrl = "~/images/spacer.gif"
            image.ImageAlign = ImageAlign.TextTop
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 9858, 113, False})
            Return image
        End Function

    End Class

End Namespace
