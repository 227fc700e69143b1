Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewhistory_aspx
    Inherits Global.passwords_Shared_viewhistory

    ''' <summary>
    ''' Builds part of a history-viewing page's server control tree: link buttons, fixed markup
    ''' fragments, a Telerik RadAjaxPanel, invisible text boxes and CSS-hidden divs, all inside the
    ''' page's form. Each builder creates one control, stores it in the matching page field so page
    ''' code can reach it, sets its properties, passes it to __PageInspector_SetTraceData and
    ''' returns it. The container builders for MainPanel and form1 call their child builders one
    ''' after another and attach each result through IParserAccessor.AddParsedSubObject. The order
    ''' of those calls is the order in which the children render. This builder stores the unmask
    ''' link in UnmaskButton and starts it hidden, so it appears only if page code sets Visible to
    ''' True.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUnmaskButton() As LinkButton
        Dim button As New LinkButton()
        UnmaskButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "UnmaskButton"
        button.CssClass = "stLink2"
        button.Text = "Unmark Passwords"
        button.CausesValidation = False
        button.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 29290, 150, False})
        Return button
    End Function

    ''' <summary>
    ''' Emits only a line break and indentation between the unmask link and the close link in
    ''' MainPanel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29440, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the close link and stores it in CloseButton. Its events are wired by page code, since
    ''' none are attached here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCloseButton() As LinkButton
        Dim button As New LinkButton()
        CloseButton = button
        ' The skin is applied before the explicit assignments below, so the ID, CssClass, Text and
        ' style set here override any values the page's style sheet theme supplies.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CloseButton"
        button.CssClass = "stLink2"
        button.Text = "Close"
        ' With CausesValidation False, a postback from this link skips the page's validators, so
        ' closing works even when other inputs would fail validation.
        button.CausesValidation = False
        ' IAttributeAccessor writes the style attribute verbatim into the rendered tag. The margin
        ' pushes the link away from its right-hand neighbour.
        CType(button, IAttributeAccessor).SetAttribute("style", "margin-right: 70px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 29450, 150, False})
        Return button
    End Function

    ''' <summary>
    ''' Adds the last markup of MainPanel. The "&lt;/div&gt;" closes a div whose opening tag is in
    ''' literal markup that MainPanel receives earlier.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29600, 18, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the AJAX panel that wraps the navigation area and stores it in MainPanel. Controls
    ''' added here belong to the panel, so postbacks they raise can refresh the panel's contents
    ''' without a full page reload.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        ' 100.0 with UnitType.Percentage renders as a width of 100%, so the panel stretches across
        ' its container.
        panel.Width = New Unit(100.0R, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        ' AddParsedSubObject appends each child in call order. Reordering these calls moves the
        ' previous, next, unmask and close links relative to each other and to the markup literals
        ' between them.
        Dim accessor As IParserAccessor = panel
        accessor.AddParsedSubObject(__BuildControl__control12())
        accessor.AddParsedSubObject(__BuildControlImage2())
        accessor.AddParsedSubObject(__BuildControl__control13())
        accessor.AddParsedSubObject(__BuildControlRadAjaxPanel1())
        accessor.AddParsedSubObject(__BuildControl__control142())
        accessor.AddParsedSubObject(__BuildControlPreviousButton())
        accessor.AddParsedSubObject(__BuildControl__control143())
        accessor.AddParsedSubObject(__BuildControlNextButton())
        accessor.AddParsedSubObject(__BuildControl__control144())
        accessor.AddParsedSubObject(__BuildControlUnmaskButton())
        accessor.AddParsedSubObject(__BuildControl__control145())
        accessor.AddParsedSubObject(__BuildControlCloseButton())
        accessor.AddParsedSubObject(__BuildControl__control146())
        ' The panel is traced only after all of its children have been attached.
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 7655, 21986, False})
        Return panel
    End Function

    ''' <summary>
    ''' Ends MainPanel's surrounding layout by closing a div, a table cell, a row and the table. It
    ''' also writes an HTML comment into the page output about tracking the history record value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    " & vbCrLf & "    <!-- We use a hidden field to track the PasswordHistoryID record value so we can cycle through the records -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29641, 180, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the first of ten invisible text boxes whose Text starts as "1".
    ''' GenericField1FieldType through GenericField10FieldType all follow this same pattern.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As TextBox
        Dim box As New TextBox()
        GenericField1FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField1FieldType"
        ' A server control with Visible False renders no HTML. The browser therefore neither shows
        ' nor posts this box, and its value stays on the server side of the page.
        box.Visible = False
        ' "1" is the starting value until page code assigns another one. The other nine boxes
        ' start with the same text.
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 29821, 95, False})
        Return box
    End Function

    ''' <summary>
    ''' Separates consecutive invisible text boxes with a line break and indentation. The numbered
    ''' literals up to __control157 do the same job.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29916, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As TextBox
        Dim box As New TextBox()
        GenericField2FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField2FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 29926, 95, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30021, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As TextBox
        Dim box As New TextBox()
        GenericField3FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField3FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30031, 95, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30126, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As TextBox
        Dim box As New TextBox()
        GenericField4FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField4FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30136, 95, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30231, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FieldType() As TextBox
        Dim box As New TextBox()
        GenericField5FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField5FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30241, 95, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30336, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FieldType() As TextBox
        Dim box As New TextBox()
        GenericField6FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField6FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30346, 95, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30441, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FieldType() As TextBox
        Dim box As New TextBox()
        GenericField7FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField7FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30451, 95, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30546, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FieldType() As TextBox
        Dim box As New TextBox()
        GenericField8FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField8FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30556, 95, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30651, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FieldType() As TextBox
        Dim box As New TextBox()
        GenericField9FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField9FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30661, 95, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30756, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' The tenth and last of the field-type boxes. Apart from its ID and field, it matches the nine
    ''' before it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FieldType() As TextBox
        Dim box As New TextBox()
        GenericField10FieldType = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField10FieldType"
        box.Visible = False
        box.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30766, 96, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30862, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds an invisible text box stored in LeftPasswordHistoryID. It has no initial Text, so it
    ''' stays empty until page code fills it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLeftPasswordHistoryID() As TextBox
        Dim box As New TextBox()
        LeftPasswordHistoryID = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "LeftPasswordHistoryID"
        ' Like the field-type boxes, it is not rendered, so any value it carries between requests
        ' is kept server-side rather than in a posted form field.
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30872, 85, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30957, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Companion to LeftPasswordHistoryID, stored in RightPasswordHistoryID and built the same way,
    ''' also with no initial Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRightPasswordHistoryID() As TextBox
        Dim box As New TextBox()
        RightPasswordHistoryID = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "RightPasswordHistoryID"
        box.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 30967, 86, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As LiteralControl
        ' Unlike the other spacer literals, this one starts with a space before its line break.
        Dim literal As New LiteralControl(" " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31053, 11, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds a div stored in Password1HID. Unlike the invisible text boxes, this div is rendered.
    ''' Inline CSS hides it, so its content reaches the browser without being shown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword1HID() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Password1HID = div
        div.ID = "Password1HID"
        ' "display: none;" keeps the div in the HTML and reachable by client script while it takes
        ' no space on screen. Setting Visible False instead would drop it from the output
        ' entirely.
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 31064, 67, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31131, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Second CSS-hidden div, stored in Password2HID and built exactly like Password1HID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword2HID() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Password2HID = div
        div.ID = "Password2HID"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 31141, 67, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31208, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the page's form, stores it in form1 and fills it in a fixed order. First come the
    ''' script manager and AJAX manager, then MainPanel and the closing layout markup, then the ten
    ''' field-type boxes, the two history ID boxes and the two hidden divs, with spacer literals in
    ''' between.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        ' The first child is built and held in a variable before it is attached. It is still added
        ' first, so it renders ahead of everything else in the form.
        Dim firstLiteral As LiteralControl = __BuildControl__control9()
        Dim accessor As IParserAccessor = form
        accessor.AddParsedSubObject(firstLiteral)
        ' RadScriptManager1 is added before RadAjaxManager1 and MainPanel, so it comes before them
        ' in the form's child list.
        accessor.AddParsedSubObject(__BuildControlRadScriptManager1())
        accessor.AddParsedSubObject(__BuildControl__control10())
        accessor.AddParsedSubObject(__BuildControlRadAjaxManager1())
        accessor.AddParsedSubObject(__BuildControl__control11())
        ' Building MainPanel here runs its whole child chain, including the previous, next, unmask
        ' and close links, before the form gets its next child.
        accessor.AddParsedSubObject(__BuildControlMainPanel())
        accessor.AddParsedSubObject(__BuildControl__control147())
        ' The invisible boxes are attached to the form, not to MainPanel. Their values therefore
        ' live outside the AJAX panel's subtree.
        accessor.AddParsedSubObject(__BuildControlGenericField1FieldType())
        accessor.AddParsedSubObject(__BuildControl__control148())
        accessor.AddParsedSubObject(__BuildControlGenericField2FieldType())
        accessor.AddParsedSubObject(__BuildControl__control149())
        accessor.AddParsedSubObject(__BuildControlGenericField3FieldType())
        accessor.AddParsedSubObject(__BuildControl__control150())
        accessor.AddParsedSubObject(__BuildControlGenericField4FieldType())
        accessor.AddParsedSubObject(__BuildControl__control151())
        accessor.AddParsedSubObject(__BuildControlGenericField5FieldType())
        accessor.AddParsedSubObject(__BuildControl__control152())
        accessor.AddParsedSubObject(__BuildControlGenericField6FieldType())
        accessor.AddParsedSubObject(__BuildControl__control153())
        accessor.AddParsedSubObject(__BuildControlGenericField7FieldType())
        accessor.AddParsedSubObject(__BuildControl__control154())
        accessor.AddParsedSubObject(__BuildControlGenericField8FieldType())
        accessor.AddParsedSubObject(__BuildControl__control155())
        accessor.AddParsedSubObject(__BuildControlGenericField9FieldType())
        accessor.AddParsedSubObject(__BuildControl__control156())
        accessor.AddParsedSubObject(__BuildControlGenericField10FieldType())
        accessor.AddParsedSubObject(__BuildControl__control157())
        accessor.AddParsedSubObject(__BuildControlLeftPasswordHistoryID())
        accessor.AddParsedSubObject(__BuildControl__control158())
        accessor.AddParsedSubObject(__BuildControlRightPasswordHistoryID())
        accessor.AddParsedSubObject(__BuildControl__control159())
        ' The two hidden divs are the last controls in the form, followed only by a closing
        ' whitespace literal.
        accessor.AddParsedSubObject(__BuildControlPassword1HID())
        accessor.AddParsedSubObject(__BuildControl__control160())
        accessor.AddParsedSubObject(__BuildControlPassword2HID())
        accessor.AddParsedSubObject(__BuildControl__control161())
        Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 7065, 24156, False})
        Return form
    End Function

    ''' <summary>
    ''' Produces the closing body and html tags. No builder in this file attaches it, so it is
    ''' placed wherever the caller adds it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31221, 22, True})
        Return literal
    End Function
End Class
End Namespace
