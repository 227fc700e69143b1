Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewhistory_aspx
    Inherits Global.passwords_Shared_viewhistory

    ''' <summary>
    ''' Closes the Description1 cell and opens the spacerColumn cell that holds DescriptionImage.
    ''' DebuggerNonUserCode on each builder here lets the debugger step over it when Just My Code is
    ''' on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        ' Literal builders in this file pass True as the last element of the array given to
        ' __PageInspector_SetTraceData, and control builders pass False; keep that split when
        ' adding a builder.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13477, 85, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the comparison image that sits in the spacer column between the two description
    ''' values. The other rows' comparison images follow the same five steps.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionImage() As WebControls.Image
        Dim compareImage As WebControls.Image = New WebControls.Image()
        ' The page field is assigned before any property, so DescriptionImage and the returned
        ' control are one object from the start and other code in the class can reach it through
        ' the field.
        DescriptionImage = compareImage
        ' The style sheet theme skin goes on first; the ID, ImageUrl and ImageAlign set after it
        ' override anything the skin supplied for those properties.
        compareImage.ApplyStyleSheetSkin(Me)
        compareImage.ID = "DescriptionImage"
        ' Starts as compare_same.png; "~/" is resolved against the application root when the image
        ' renders.
        compareImage.ImageUrl = "~/images/compare_same.png"
        ' TextTop puts the image's top level with the top of the tallest text on its line.
        compareImage.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {compareImage, Nothing, 13562, 108, False})
        Return compareImage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As LiteralControl
        ' Opens the second recordColumn cell, which receives Description2.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13670, 85, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription2() As HtmlGenericControl
        ' Container for the second description value. Only its ID is set here, so it renders empty
        ' unless its content is set through the Description2 field.
        Dim valueDiv As HtmlGenericControl = New HtmlGenericControl("div")
        Description2 = valueDiv
        valueDiv.ID = "Description2"
        Me.__PageInspector_SetTraceData(New Object() {valueDiv, Nothing, 13755, 44, False})
        Return valueDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As LiteralControl
        ' Closes the Description2 cell, then the row and table opened by
        ' __BuildControl__control40, and ends with indentation before the next row.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13799, 72, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the description row as one div of nine children: the caption, the first value, the
    ''' comparison image and the second value, each in its own table cell. Literals between them
    ''' carry the tags that open and close those cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionDiv() As HtmlGenericControl
        Dim containerDiv As HtmlGenericControl = New HtmlGenericControl("div")
        DescriptionDiv = containerDiv
        containerDiv.ID = "DescriptionDiv"
        ' The opening literal is built at declaration; each later child is built just before it is
        ' added.
        Dim openLiteral As LiteralControl = __BuildControl__control40()
        Dim fieldLabel As Label
        Dim recordLiteral1 As LiteralControl
        Dim oldValueDiv As HtmlGenericControl
        Dim spacerLiteral As LiteralControl
        Dim compareImage As WebControls.Image
        Dim recordLiteral2 As LiteralControl
        Dim newValueDiv As HtmlGenericControl
        Dim closeLiteral As LiteralControl
        ' AddParsedSubObject on the div appends to its Controls collection, so these calls set
        ' render order. The literals form balanced table markup only when added in exactly this
        ' interleaving with the controls.
        Dim parser As IParserAccessor = containerDiv
        parser.AddParsedSubObject(openLiteral)
        fieldLabel = __BuildControlDescriptionLabel()
        parser.AddParsedSubObject(fieldLabel)
        recordLiteral1 = __BuildControl__control41()
        parser.AddParsedSubObject(recordLiteral1)
        ' The first value goes into the recordColumn cell opened by __BuildControl__control41.
        oldValueDiv = __BuildControlDescription1()
        parser.AddParsedSubObject(oldValueDiv)
        spacerLiteral = __BuildControl__control42()
        parser.AddParsedSubObject(spacerLiteral)
        ' The comparison image lands in the spacerColumn cell opened by __BuildControl__control42.
        compareImage = __BuildControlDescriptionImage()
        parser.AddParsedSubObject(compareImage)
        recordLiteral2 = __BuildControl__control43()
        parser.AddParsedSubObject(recordLiteral2)
        newValueDiv = __BuildControlDescription2()
        parser.AddParsedSubObject(newValueDiv)
        ' The closing literal must be added last. Added earlier, it would close the table before
        ' the second value and leave that value outside any cell.
        closeLiteral = __BuildControl__control44()
        parser.AddParsedSubObject(closeLiteral)
        ' Traced with False like the other controls, only after all nine children are added.
        Me.__PageInspector_SetTraceData(New Object() {containerDiv, Nothing, 13019, 858, False})
        Return containerDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As LiteralControl
        ' Holds only line breaks and indentation with no tags, so it does not change the table
        ' structure between rows.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13877, 16, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As LiteralControl
        ' Opens the Generic Field 1 row: a borderless one-row table and its fieldColumn cell for
        ' the caption. __BuildControl__control50 supplies the matching close.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 13935, 184, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the first generic field; its text is fixed here as "Generic Field 1", and
    ''' nothing in this builder reads a configured name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Label() As Label
        Dim fieldLabel As Label = New Label()
        GenericField1Label = fieldLabel
        ' The skin goes on first, so the ID and Text set next take precedence.
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "GenericField1Label"
        fieldLabel.Text = "Generic Field 1"
        ' CType to IAttributeAccessor succeeds because Label implements it. The style lands in the
        ' label's Attributes and renders as written, with font-weight 700 meaning CSS bold.
        CType(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {fieldLabel, Nothing, 14119, 111, False})
        Return fieldLabel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As LiteralControl
        ' Closes the caption cell and opens the first recordColumn cell for GenericField1_1.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14230, 85, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_1() As HtmlGenericControl
        ' Container for the first record's value of this field; only its ID is set.
        Dim valueDiv As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField1_1 = valueDiv
        valueDiv.ID = "GenericField1_1"
        Me.__PageInspector_SetTraceData(New Object() {valueDiv, Nothing, 14315, 47, False})
        Return valueDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As LiteralControl
        ' Moves on to the spacerColumn cell that holds GenericField1Image.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14362, 85, True})
        Return literal
    End Function

    ''' <summary>
    ''' Comparison image for Generic Field 1, made with the same skin-then-properties steps and
    ''' compare_same.png start as DescriptionImage.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Image() As WebControls.Image
        Dim compareImage As WebControls.Image = New WebControls.Image()
        GenericField1Image = compareImage
        compareImage.ApplyStyleSheetSkin(Me)
        compareImage.ID = "GenericField1Image"
        compareImage.ImageUrl = "~/images/compare_same.png"
        compareImage.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {compareImage, Nothing, 14447, 110, False})
        Return compareImage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As LiteralControl
        ' Opens the second recordColumn cell for GenericField1_2.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14557, 85, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_2() As HtmlGenericControl
        ' Container for the second record's value of this field; only its ID is set.
        Dim valueDiv As HtmlGenericControl = New HtmlGenericControl("div")
        ' Assigned to the page field first, like the other control builders here, so
        ' GenericField1_2 is the same object that is added to the row.
        GenericField1_2 = valueDiv
        valueDiv.ID = "GenericField1_2"
        Me.__PageInspector_SetTraceData(New Object() {valueDiv, Nothing, 14642, 47, False})
        Return valueDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As LiteralControl
        ' Closes the GenericField1_2 cell and the row and table opened by
        ' __BuildControl__control46.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14689, 72, True})
        Return literal
    End Function

    ''' <summary>
    ''' Generic Field 1 row, with the same nine-child layout as DescriptionDiv: its own builders
    ''' follow the same field-column, record, spacer, record sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Div() As HtmlGenericControl
        Dim containerDiv As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField1Div = containerDiv
        containerDiv.ID = "GenericField1Div"
        Dim openLiteral As LiteralControl = __BuildControl__control46()
        Dim fieldLabel As Label
        Dim recordLiteral1 As LiteralControl
        Dim oldValueDiv As HtmlGenericControl
        Dim spacerLiteral As LiteralControl
        Dim compareImage As WebControls.Image
        Dim recordLiteral2 As LiteralControl
        Dim newValueDiv As HtmlGenericControl
        Dim closeLiteral As LiteralControl
        ' The add order is the render order, as in DescriptionDiv.
        Dim parser As IParserAccessor = containerDiv
        parser.AddParsedSubObject(openLiteral)
        fieldLabel = __BuildControlGenericField1Label()
        parser.AddParsedSubObject(fieldLabel)
        recordLiteral1 = __BuildControl__control47()
        parser.AddParsedSubObject(recordLiteral1)
        oldValueDiv = __BuildControlGenericField1_1()
        parser.AddParsedSubObject(oldValueDiv)
        spacerLiteral = __BuildControl__control48()
        parser.AddParsedSubObject(spacerLiteral)
        ' The comparison image is added between the first value and the second recordColumn
        ' opening, which puts it in the spacer cell.
        compareImage = __BuildControlGenericField1Image()
        parser.AddParsedSubObject(compareImage)
        recordLiteral2 = __BuildControl__control49()
        parser.AddParsedSubObject(recordLiteral2)
        ' The second value goes last among the controls, in the recordColumn cell opened by
        ' __BuildControl__control49, before the closing literal.
        newValueDiv = __BuildControlGenericField1_2()
        parser.AddParsedSubObject(newValueDiv)
        closeLiteral = __BuildControl__control50()
        parser.AddParsedSubObject(closeLiteral)
        Me.__PageInspector_SetTraceData(New Object() {containerDiv, Nothing, 13893, 874, False})
        Return containerDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As LiteralControl
        ' Whitespace-only separator. It has eleven spaces of indentation where its siblings have
        ' twelve, which changes only the HTML source's layout, not the rendered page.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "           ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14767, 15, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As LiteralControl
        ' Same opening text as __BuildControl__control46, for the Generic Field 2 row; closed by
        ' __BuildControl__control56.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14824, 184, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption fixed as "Generic Field 2", made bold through a style attribute like
    ''' GenericField1Label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Label() As Label
        Dim fieldLabel As Label = New Label()
        GenericField2Label = fieldLabel
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "GenericField2Label"
        fieldLabel.Text = "Generic Field 2"
        CType(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {fieldLabel, Nothing, 15008, 111, False})
        Return fieldLabel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As LiteralControl
        ' Opens the first recordColumn cell, for GenericField2_1.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15119, 85, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_1() As HtmlGenericControl
        ' Container for the first record's Generic Field 2 value; only its ID is set.
        Dim valueDiv As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField2_1 = valueDiv
        valueDiv.ID = "GenericField2_1"
        Me.__PageInspector_SetTraceData(New Object() {valueDiv, Nothing, 15204, 47, False})
        Return valueDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As LiteralControl
        ' Opens the spacerColumn cell for GenericField2Image.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15251, 85, True})
        Return literal
    End Function

    ''' <summary>
    ''' Comparison image for Generic Field 2, starting as compare_same.png.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Image() As WebControls.Image
        Dim compareImage As WebControls.Image = New WebControls.Image()
        GenericField2Image = compareImage
        compareImage.ApplyStyleSheetSkin(Me)
        compareImage.ID = "GenericField2Image"
        compareImage.ImageUrl = "~/images/compare_same.png"
        compareImage.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {compareImage, Nothing, 15336, 110, False})
        Return compareImage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As LiteralControl
        ' Opens the second recordColumn cell, for GenericField2_2.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15446, 85, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_2() As HtmlGenericControl
        ' Container for the second record's Generic Field 2 value.
        Dim valueDiv As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField2_2 = valueDiv
        valueDiv.ID = "GenericField2_2"
        Me.__PageInspector_SetTraceData(New Object() {valueDiv, Nothing, 15531, 47, False})
        Return valueDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As LiteralControl
        ' Closes the last cell, the row and the table of the Generic Field 2 row.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15578, 72, True})
        Return literal
    End Function

    ''' <summary>
    ''' Generic Field 2 row, built in the same nine-step sequence as GenericField1Div. Only the
    ''' builders called differ, so the rendered markup matches that row apart from IDs and caption
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Div() As HtmlGenericControl
        Dim containerDiv As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField2Div = containerDiv
        containerDiv.ID = "GenericField2Div"
        Dim openLiteral As LiteralControl = __BuildControl__control52()
        Dim fieldLabel As Label
        Dim recordLiteral1 As LiteralControl
        Dim oldValueDiv As HtmlGenericControl
        Dim spacerLiteral As LiteralControl
        Dim compareImage As WebControls.Image
        Dim recordLiteral2 As LiteralControl
        Dim newValueDiv As HtmlGenericControl
        Dim closeLiteral As LiteralControl
        Dim parser As IParserAccessor = containerDiv
        parser.AddParsedSubObject(openLiteral)
        fieldLabel = __BuildControlGenericField2Label()
        parser.AddParsedSubObject(fieldLabel)
        recordLiteral1 = __BuildControl__control53()
        parser.AddParsedSubObject(recordLiteral1)
        oldValueDiv = __BuildControlGenericField2_1()
        parser.AddParsedSubObject(oldValueDiv)
        spacerLiteral = __BuildControl__control54()
        parser.AddParsedSubObject(spacerLiteral)
        compareImage = __BuildControlGenericField2Image()
        parser.AddParsedSubObject(compareImage)
        recordLiteral2 = __BuildControl__control55()
        parser.AddParsedSubObject(recordLiteral2)
        ' The second value is added after the comparison image and before the closing literal, so
        ' it lands in the recordColumn cell opened by __BuildControl__control55.
        newValueDiv = __BuildControlGenericField2_2()
        parser.AddParsedSubObject(newValueDiv)
        closeLiteral = __BuildControl__control56()
        parser.AddParsedSubObject(closeLiteral)
        Me.__PageInspector_SetTraceData(New Object() {containerDiv, Nothing, 14782, 874, False})
        Return containerDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As LiteralControl
        ' Whitespace-only separator with the usual twelve spaces.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15656, 16, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As LiteralControl
        ' Opens the Generic Field 3 row's table and fieldColumn cell; __BuildControl__control62
        ' closes it.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15714, 184, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption fixed as "Generic Field 3", with the same skin, ID, text and style steps as the
    ''' other generic captions.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Label() As Label
        Dim fieldLabel As Label = New Label()
        ' The field is assigned before the skin step, like the other builders, so the page's
        ' GenericField3Label refers to this label.
        GenericField3Label = fieldLabel
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "GenericField3Label"
        fieldLabel.Text = "Generic Field 3"
        CType(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {fieldLabel, Nothing, 15898, 111, False})
        Return fieldLabel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As LiteralControl
        ' Opens the recordColumn cell for GenericField3_1.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 16009, 85, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_1() As HtmlGenericControl
        ' Container for the first record's Generic Field 3 value; only its ID is set.
        Dim valueDiv As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField3_1 = valueDiv
        valueDiv.ID = "GenericField3_1"
        Me.__PageInspector_SetTraceData(New Object() {valueDiv, Nothing, 16094, 47, False})
        Return valueDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As LiteralControl
        ' Opens the spacerColumn cell for GenericField3Image.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 16141, 85, True})
        Return literal
    End Function

    ''' <summary>
    ''' Comparison image for Generic Field 3, with the same alignment and starting image as the
    ''' other rows' comparison images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Image() As WebControls.Image
        Dim compareImage As WebControls.Image = New WebControls.Image()
        GenericField3Image = compareImage
        compareImage.ApplyStyleSheetSkin(Me)
        compareImage.ID = "GenericField3Image"
        compareImage.ImageUrl = "~/images/compare_same.png"
        compareImage.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {compareImage, Nothing, 16226, 110, False})
        Return compareImage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As LiteralControl
        ' Opens the second recordColumn cell, for GenericField3_2.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 16336, 85, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_2() As HtmlGenericControl
        ' Container for the second record's Generic Field 3 value; only its ID is set.
        Dim valueDiv As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField3_2 = valueDiv
        valueDiv.ID = "GenericField3_2"
        Me.__PageInspector_SetTraceData(New Object() {valueDiv, Nothing, 16421, 47, False})
        Return valueDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As LiteralControl
        ' Ends the Generic Field 3 row by closing its last cell, row and table.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 16468, 72, True})
        Return literal
    End Function

    ''' <summary>
    ''' Generic Field 3 row, assembled like the other two generic rows: caption, first value,
    ''' comparison image and second value, with literal tags between. Its markup matches those rows
    ''' apart from IDs and caption text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Div() As HtmlGenericControl
        Dim containerDiv As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField3Div = containerDiv
        containerDiv.ID = "GenericField3Div"
        Dim openLiteral As LiteralControl = __BuildControl__control58()
        Dim fieldLabel As Label
        Dim recordLiteral1 As LiteralControl
        Dim oldValueDiv As HtmlGenericControl
        Dim spacerLiteral As LiteralControl
        Dim compareImage As WebControls.Image
        Dim recordLiteral2 As LiteralControl
        Dim newValueDiv As HtmlGenericControl
        Dim closeLiteral As LiteralControl
        ' The calls below append in render order, exactly as in GenericField1Div and
        ' GenericField2Div.
        Dim parser As IParserAccessor = containerDiv
        parser.AddParsedSubObject(openLiteral)
        fieldLabel = __BuildControlGenericField3Label()
        parser.AddParsedSubObject(fieldLabel)
        recordLiteral1 = __BuildControl__control59()
        parser.AddParsedSubObject(recordLiteral1)
        oldValueDiv = __BuildControlGenericField3_1()
        parser.AddParsedSubObject(oldValueDiv)
        spacerLiteral = __BuildControl__control60()
        parser.AddParsedSubObject(spacerLiteral)
        compareImage = __BuildControlGenericField3Image()
        parser.AddParsedSubObject(compareImage)
        recordLiteral2 = __BuildControl__control61()
        parser.AddParsedSubObject(recordLiteral2)
        newValueDiv = __BuildControlGenericField3_2()
        parser.AddParsedSubObject(newValueDiv)
        closeLiteral = __BuildControl__control62()
        parser.AddParsedSubObject(closeLiteral)
        ' Traced with False once all nine children are in place, matching the other row
        ' containers.
        Me.__PageInspector_SetTraceData(New Object() {containerDiv, Nothing, 15672, 874, False})
        Return containerDiv
    End Function

End Class
End Namespace
