' Builds the lower part of the passwords_shared_viewhistory_aspx control tree. That part holds the
' expiry-date and notes rows, each laid out as label, first value, image, second value. It also
' holds the bottom divider, an empty marker div, the RadAjaxPanel1 container holding every field
' section, and the Previous and Next footer links. Each server-control builder creates one
' control, stores it in the page field of the same name, sets its ID and look, registers it
' through __PageInspector_SetTraceData, and returns it. Container builders call their child
' builders and add each result with IParserAccessor.AddParsedSubObject, so call order is render
' order. Literals carry the raw HTML between controls, with opening and closing tags often split
' across different literals.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    Partial Public Class passwords_shared_viewhistory_aspx
        Inherits Global.passwords_Shared_viewhistory

        ''' <summary>
        ''' Ends the cell holding ExpiryDate1 and opens the spacerColumn cell that will receive
        ''' ExpiryDateImage. Its leading "&lt;/td&gt;" only balances when it follows the earlier
        ''' pieces of the ExpiryDateDiv sequence.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control128() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26769, 85, True})
            Return literal
        End Function

        ''' <summary>
        ''' Image shown between the two expiry values, starting as compare_same.png.
        ''' ApplyStyleSheetSkin runs before the explicit settings, so ID, ImageUrl and ImageAlign
        ''' set below win over any stylesheet-theme values.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateImage() As WebControls.Image
            Dim image As New WebControls.Image()
            ' Storing the new control in the ExpiryDateImage field lets page code change it later,
            ' for example its ImageUrl, without searching the tree.
            ExpiryDateImage = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "ExpiryDateImage"
            image.ImageUrl = "~/images/compare_same.png"
            image.ImageAlign = ImageAlign.TextTop
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 26854, 107, False})
            Return image
        End Function

        ''' <summary>
        ''' Ends the spacer cell and opens the recordColumn cell for the second expiry value, the
        ''' same markup used before the first value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control129() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26961, 85, True})
            Return literal
        End Function

        ''' <summary>
        ''' Empty div with a fixed ID. Nothing is added to it here, so it renders empty unless page
        ''' code fills ExpiryDate2 before rendering.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDate2() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ExpiryDate2 = div
            div.ID = "ExpiryDate2"
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 27046, 43, False})
            Return div
        End Function

        ''' <summary>
        ''' Ends the last cell, the row and the table of the expiry-date block. The trailing newline
        ''' and spaces only indent the rendered HTML.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control130() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27089, 72, True})
            Return literal
        End Function

        ''' <summary>
        ''' Container for the expiry-date row. Its nine children alternate literal markup with
        ''' controls: literal, label, literal, first value, literal, image, literal, second value,
        ''' literal. Reordering these calls would misplace or break the table tags, because each
        ''' literal closes what the previous one opened.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ExpiryDateDiv = div
            div.ID = "ExpiryDateDiv"
            ' AddParsedSubObject is reached through the IParserAccessor interface, matching how
            ' the page adds its own children.
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control126())
            parser.AddParsedSubObject(__BuildControlExpiryDateLabel())
            parser.AddParsedSubObject(__BuildControl__control127())
            parser.AddParsedSubObject(__BuildControlExpiryDate1())
            parser.AddParsedSubObject(__BuildControl__control128())
            parser.AddParsedSubObject(__BuildControlExpiryDateImage())
            parser.AddParsedSubObject(__BuildControl__control129())
            parser.AddParsedSubObject(__BuildControlExpiryDate2())
            parser.AddParsedSubObject(__BuildControl__control130())
            ' Registered after all children are added, so the div passed here already contains its
            ' full subtree.
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 26314, 853, False})
            Return div
        End Function

        ''' <summary>
        ''' Only whitespace separating the expiry and notes sections in the rendered HTML.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control131() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        " & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27167, 24, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the borderless table, its row and the fieldColumn cell for NotesLabel. This is the
        ''' same layout as the expiry-date row, so both sections line up in the same columns.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control132() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27225, 184, True})
            Return literal
        End Function

        ''' <summary>
        ''' Label for the notes row, fixed to the text "Notes".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotesLabel() As Label
            Dim label As New Label()
            NotesLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "NotesLabel"
            label.Text = "Notes"
            ' The bold weight is written as a raw style attribute through IAttributeAccessor
            ' rather than through Font properties, so it reaches the HTML exactly as given.
            CType(label, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 27409, 93, False})
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control133() As LiteralControl
            ' Closes the label cell and opens the recordColumn cell that receives Notes1.
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27502, 85, True})
            Return literal
        End Function

        ''' <summary>
        ''' First notes value container. It is empty when built and must be filled by page code to
        ''' show anything.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotes1() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            Notes1 = div
            div.ID = "Notes1"
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 27587, 38, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control134() As LiteralControl
            ' Closes the first value cell and opens the spacer cell for NotesImage.
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27625, 85, True})
            Return literal
        End Function

        ''' <summary>
        ''' Same setup as ExpiryDateImage: it starts as compare_same.png and is kept in the
        ''' NotesImage field so its picture can be changed per record.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotesImage() As WebControls.Image
            Dim image As New WebControls.Image()
            NotesImage = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "NotesImage"
            image.ImageUrl = "~/images/compare_same.png"
            image.ImageAlign = ImageAlign.TextTop
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 27710, 102, False})
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control135() As LiteralControl
            ' Closes the spacer cell and opens the recordColumn cell that receives Notes2.
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27812, 85, True})
            Return literal
        End Function

        ''' <summary>
        ''' Second notes value container, also empty until page code fills it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotes2() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            Notes2 = div
            div.ID = "Notes2"
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 27897, 38, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control136() As LiteralControl
            ' Closes the cell, row and table, ending the notes block.
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 27935, 72, True})
            Return literal
        End Function

        ''' <summary>
        ''' Container for the notes row, built in the same nine-step order as ExpiryDateDiv. The
        ''' literal pieces control132 through control136 only form valid HTML in this exact
        ''' sequence.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotesDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            NotesDiv = div
            div.ID = "NotesDiv"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control132())
            parser.AddParsedSubObject(__BuildControlNotesLabel())
            parser.AddParsedSubObject(__BuildControl__control133())
            parser.AddParsedSubObject(__BuildControlNotes1())
            parser.AddParsedSubObject(__BuildControl__control134())
            parser.AddParsedSubObject(__BuildControlNotesImage())
            parser.AddParsedSubObject(__BuildControl__control135())
            parser.AddParsedSubObject(__BuildControlNotes2())
            parser.AddParsedSubObject(__BuildControl__control136())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 27191, 822, False})
            Return div
        End Function

        ''' <summary>
        ''' Only whitespace between the notes section and the bottom divider.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control137() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                              " & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28013, 46, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the divider layout with three floated divs: a blank 140px spacer, a 300px div
        ''' whose top border draws the grey line, and a 20px div left open. That open 20px div holds
        ''' Image1 and is closed by control139's leading "&lt;/div&gt;".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control138() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px; height: 1px;""></div>" & vbCrLf & "                <div style=""float: left; width: 300px; height: 1px; border-top: 1px solid #e5e5e5; padding-left: 5px; padding-right: 3px;""></div>" & vbCrLf & "                <div style=""float: left; width: 20px; padding-left: 5px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28141, 300, True})
            Return literal
        End Function

        ''' <summary>
        ''' A 1x1 pixel spacer image floated left inside the 20px div. It keeps that div from
        ''' collapsing while showing nothing visible.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As WebControls.Image
            Dim image As New WebControls.Image()
            Image1 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image1"
            image.ImageUrl = "~/images/spacer.gif"
            image.ImageAlign = ImageAlign.TextTop
            ' Width and Height are set as pixel Units, so they render as 1px dimensions regardless
            ' of any skin.
            image.Width = New Unit(1.0R, UnitType.Pixel)
            image.Height = New Unit(1.0R, UnitType.Pixel)
            CType(image, IAttributeAccessor).SetAttribute("style", "float: left;")
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 28441, 134, False})
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control139() As LiteralControl
            Dim literal As New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left; width: 299px; height: 1px; border-top: 1px solid #e5e5e5; padding-left: 6px; padding-right: 3px;""></div>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28575, 167, True})
            Return literal
        End Function

        ''' <summary>
        ''' Bottom divider row. The three children must stay in this order because the div opened at
        ''' the end of control138 is closed at the start of control139, with Image1 in between.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBottomHorizLine() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            BottomHorizLine = div
            div.ID = "BottomHorizLine"
            ' The 1px height with left padding keeps the divider a thin strip under the field
            ' sections.
            CType(div, IAttributeAccessor).SetAttribute("style", "height: 1px; padding-left: 10px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control138())
            parser.AddParsedSubObject(__BuildControlImage1())
            parser.AddParsedSubObject(__BuildControl__control139())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 28059, 689, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control140() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28748, 16, True})
            Return literal
        End Function

        ''' <summary>
        ''' An empty 1x1 relatively positioned div with a fixed ID. Its position: relative makes it
        ''' a positioning anchor, and it has no content of its own.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbottomPositionDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            bottomPositionDiv = div
            div.ID = "bottomPositionDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "height: 1px; width: 1px; position: relative;")
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 28764, 102, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control141() As LiteralControl
            ' The closing "</div>" here must pair with an element opened earlier in the panel's
            ' markup sequence.
            Dim literal As New LiteralControl(vbCrLf & "             " & vbCrLf & "        </div>" & vbCrLf & "       ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28866, 40, True})
            Return literal
        End Function

        ''' <summary>
        ''' Telerik ajax panel wrapping every field section, so postbacks started inside it can
        ''' refresh just its content. Its children alternate literal markup with section divs in
        ''' display order, starting and ending with a literal. Each section builder in turn builds
        ''' its own row, so this one call sequence decides the on-screen order of all fields.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel1() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            RadAjaxPanel1 = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "RadAjaxPanel1"
            ' The 30px top padding is written as a raw style attribute through IAttributeAccessor.
            CType(panel, IAttributeAccessor).SetAttribute("style", "padding-top: 30px;")
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(__BuildControl__control14())
            parser.AddParsedSubObject(__BuildControlHeaderDiv())
            parser.AddParsedSubObject(__BuildControl__control18())
            parser.AddParsedSubObject(__BuildControlTopHorizLine())
            parser.AddParsedSubObject(__BuildControl__control21())
            parser.AddParsedSubObject(__BuildControlChangedByDiv())
            parser.AddParsedSubObject(__BuildControl__control27())
            parser.AddParsedSubObject(__BuildControlTitleDiv())
            parser.AddParsedSubObject(__BuildControl__control33())
            parser.AddParsedSubObject(__BuildControlUserNameDiv())
            parser.AddParsedSubObject(__BuildControl__control39())
            parser.AddParsedSubObject(__BuildControlDescriptionDiv())
            parser.AddParsedSubObject(__BuildControl__control45())
            parser.AddParsedSubObject(__BuildControlGenericField1Div())
            parser.AddParsedSubObject(__BuildControl__control51())
            parser.AddParsedSubObject(__BuildControlGenericField2Div())
            parser.AddParsedSubObject(__BuildControl__control57())
            parser.AddParsedSubObject(__BuildControlGenericField3Div())
            parser.AddParsedSubObject(__BuildControl__control63())
            parser.AddParsedSubObject(__BuildControlGenericField4Div())
            parser.AddParsedSubObject(__BuildControl__control69())
            parser.AddParsedSubObject(__BuildControlGenericField5Div())
            parser.AddParsedSubObject(__BuildControl__control75())
            parser.AddParsedSubObject(__BuildControlGenericField6Div())
            parser.AddParsedSubObject(__BuildControl__control81())
            parser.AddParsedSubObject(__BuildControlGenericField7Div())
            parser.AddParsedSubObject(__BuildControl__control87())
            parser.AddParsedSubObject(__BuildControlGenericField8Div())
            parser.AddParsedSubObject(__BuildControl__control93())
            parser.AddParsedSubObject(__BuildControlGenericField9Div())
            parser.AddParsedSubObject(__BuildControl__control99())
            parser.AddParsedSubObject(__BuildControlGenericField10Div())
            parser.AddParsedSubObject(__BuildControl__control105())
            parser.AddParsedSubObject(__BuildControlAccountTypeDiv())
            parser.AddParsedSubObject(__BuildControl__control113())
            parser.AddParsedSubObject(__BuildControlURLDiv())
            parser.AddParsedSubObject(__BuildControl__control119())
            parser.AddParsedSubObject(__BuildControlPasswordDiv())
            parser.AddParsedSubObject(__BuildControl__control125())
            parser.AddParsedSubObject(__BuildControlExpiryDateDiv())
            parser.AddParsedSubObject(__BuildControl__control131())
            parser.AddParsedSubObject(__BuildControlNotesDiv())
            parser.AddParsedSubObject(__BuildControl__control137())
            parser.AddParsedSubObject(__BuildControlBottomHorizLine())
            parser.AddParsedSubObject(__BuildControl__control140())
            parser.AddParsedSubObject(__BuildControlbottomPositionDiv())
            parser.AddParsedSubObject(__BuildControl__control141())
            ' Registered last, after all forty-seven children are in place.
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 8425, 20504, False})
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control142() As LiteralControl
            ' Closes two open divs and opens the popupFooter div, so the controls that follow
            ' render in the footer.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "    <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 28929, 93, True})
            Return literal
        End Function

        ''' <summary>
        ''' Link styled with stLink2 for moving to the previous history entry. No click handler is
        ''' wired here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPreviousButton() As LinkButton
            Dim button As New LinkButton()
            PreviousButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PreviousButton"
            button.CssClass = "stLink2"
            button.Text = "Previous"
            ' CausesValidation False lets the postback go through without running any validators
            ' on the page.
            button.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 29022, 128, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control143() As LiteralControl
            ' Only whitespace separating the two footer links.
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29150, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Built the same way as PreviousButton, differing only in ID and text, and also skipping
        ''' validation on postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNextButton() As LinkButton
            Dim button As New LinkButton()
            NextButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "NextButton"
            button.CssClass = "stLink2"
            button.Text = "Next"
            button.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 29160, 120, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control144() As LiteralControl
            ' Trailing whitespace after NextButton inside the footer.
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 29280, 10, True})
            Return literal
        End Function

    End Class

End Namespace
