Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewhistory_aspx
    Inherits Global.passwords_Shared_viewhistory

    ''' <summary>
    ''' Supplies the markup between the account type label and the first record's image. It closes
    ''' the label cell, opens a recordColumn cell and, inside it, a borderless one-row table whose
    ''' first cell takes AccountType1Image. __BuildControl__control108 and
    ''' __BuildControl__control109 continue and then close that inner table, so the three texts must
    ''' change together.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control107() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">" & vbCrLf & "                            <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">")
        ' Every builder in this file passes its result to __PageInspector_SetTraceData as a
        ' five-element array. Literal builders pass True as the last element and control builders
        ' pass False, so a new builder should follow the pattern for the kind of object it
        ' returns.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23129, 274, True})
        Return literal
    End Function

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger treat this method as non-user code, so with Just My
    ''' Code on it steps over it. The method builds the small image to the left of the first account
    ''' type value, starting as spacer.gif.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType1Image() As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        ' The page field is set to the new image before anything else, so the field and the
        ' returned control are one object and other code in the class reaches it through
        ' AccountType1Image.
        AccountType1Image = image
        ' The page's style sheet theme skin is applied first. The ID, ImageAlign and ImageUrl set
        ' afterwards replace whatever the skin gave those properties, so moving this call below
        ' them would let the skin win.
        image.ApplyStyleSheetSkin(Me)
        image.ID = "AccountType1Image"
        ' AbsMiddle lines up the middle of the image with the middle of the line, keeping it level
        ' with the value in the next cell.
        image.ImageAlign = ImageAlign.AbsMiddle
        ' The "~/" prefix is resolved against the application root at render time, so the path
        ' holds under any virtual directory.
        image.ImageUrl = "~/images/spacer.gif"
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 23403, 105, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control108() As LiteralControl
        ' Ends the image cell with a non-breaking space so the image and value never touch, then
        ' opens the cell that receives the AccountType1 div.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23508, 75, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType1() As HtmlGenericControl
        ' Only the ID is set on this div and it gets no children here; the AccountType1 field set
        ' on the next line is the handle through which its content can be set.
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        AccountType1 = div
        div.ID = "AccountType1"
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 23583, 44, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control109() As LiteralControl
        ' Closes the inner table and the first recordColumn cell, then opens the spacerColumn cell
        ' that holds AccountTypeImage between the two records.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23627, 189, True})
        Return literal
    End Function

    ''' <summary>
    ''' Comparison image between the two account type values. Like URLImage and PasswordImage, it
    ''' starts as compare_same.png aligned TextTop, which puts its top level with the top of the
    ''' tallest text on the line.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAccountTypeImage() As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        AccountTypeImage = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "AccountTypeImage"
        image.ImageUrl = "~/images/compare_same.png"
        image.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 23816, 108, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control110() As LiteralControl
        ' Same text as __BuildControl__control107, opening the second recordColumn cell and its
        ' inner table so the second record mirrors the first.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">" & vbCrLf & "                            <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23924, 274, True})
        Return literal
    End Function

    ''' <summary>
    ''' Twin of __BuildControlAccountType1Image for the second record, with the same skin step,
    ''' alignment and spacer.gif start.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType2Image() As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        AccountType2Image = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "AccountType2Image"
        image.ImageAlign = ImageAlign.AbsMiddle
        image.ImageUrl = "~/images/spacer.gif"
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 24198, 105, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control111() As LiteralControl
        ' Same text as __BuildControl__control108, giving the second record the same gap between
        ' image and value.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24303, 75, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType2() As HtmlGenericControl
        ' Container for the second account type value, built exactly like AccountType1.
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        AccountType2 = div
        div.ID = "AccountType2"
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 24378, 44, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control112() As LiteralControl
        ' Closes the second inner table and record cell, then the row and table begun by the
        ' opening literal of AccountTypeDiv. Dropping any of these end tags would leave whatever
        ' markup follows nested inside this table.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24422, 176, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the account type row as one div. Its children are, in order: the label, the first
    ''' record's image and value, the comparison image, and the second record's image and value,
    ''' with literals between them supplying the table tags. Unlike the URL and Password rows, each
    ''' value here has its own image beside it in an inner table.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAccountTypeDiv() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        AccountTypeDiv = div
        div.ID = "AccountTypeDiv"
        ' Only the opening literal is built at declaration; the other children are built one at a
        ' time below, each just before it is added.
        Dim openingLiteral As LiteralControl = __BuildControl__control106()
        Dim type2Image As WebControls.Image
        Dim afterType2ImageLiteral As LiteralControl
        Dim type2Div As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        Dim typeLabel As Label
        Dim afterLabelLiteral As LiteralControl
        Dim type1Image As WebControls.Image
        Dim afterType1ImageLiteral As LiteralControl
        Dim type1Div As HtmlGenericControl
        Dim afterType1Literal As LiteralControl
        Dim compareImage As WebControls.Image
        Dim afterCompareLiteral As LiteralControl
        ' AddParsedSubObject on this div appends to its Controls collection, so the call order
        ' below is the render order. The literal tags and controls nest into valid HTML only in
        ' this sequence.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        typeLabel = __BuildControlAccountTypeLabel()
        parser.AddParsedSubObject(typeLabel)
        afterLabelLiteral = __BuildControl__control107()
        parser.AddParsedSubObject(afterLabelLiteral)
        type1Image = __BuildControlAccountType1Image()
        parser.AddParsedSubObject(type1Image)
        afterType1ImageLiteral = __BuildControl__control108()
        parser.AddParsedSubObject(afterType1ImageLiteral)
        type1Div = __BuildControlAccountType1()
        parser.AddParsedSubObject(type1Div)
        afterType1Literal = __BuildControl__control109()
        parser.AddParsedSubObject(afterType1Literal)
        ' The comparison image goes between the two records, in the spacerColumn cell opened by
        ' __BuildControl__control109.
        compareImage = __BuildControlAccountTypeImage()
        parser.AddParsedSubObject(compareImage)
        afterCompareLiteral = __BuildControl__control110()
        parser.AddParsedSubObject(afterCompareLiteral)
        type2Image = __BuildControlAccountType2Image()
        parser.AddParsedSubObject(type2Image)
        afterType2ImageLiteral = __BuildControl__control111()
        parser.AddParsedSubObject(afterType2ImageLiteral)
        type2Div = __BuildControlAccountType2()
        parser.AddParsedSubObject(type2Div)
        closingLiteral = __BuildControl__control112()
        parser.AddParsedSubObject(closingLiteral)
        ' Traced with False like the other non-literal controls, after all thirteen children are
        ' in place.
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 22799, 1805, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control113() As LiteralControl
        ' Holds only two line breaks and indentation with no tags, so it separates row containers
        ' without changing the table structure.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24604, 16, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control114() As LiteralControl
        ' Opens the URL row's borderless one-row table and its fieldColumn cell for URLLabel;
        ' __BuildControl__control118 is the matching close.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24652, 184, True})
        Return literal
    End Function

    ''' <summary>
    ''' Bold "URL" caption for the URL row; PasswordLabel and ExpiryDateLabel are built the same
    ''' way.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlURLLabel() As Label
        Dim fieldLabel As Label = New Label()
        URLLabel = fieldLabel
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "URLLabel"
        fieldLabel.Text = "URL"
        ' The style goes in through IAttributeAccessor, which puts it in the label's Attributes so
        ' it renders as written; font-weight 700 is CSS bold.
        DirectCast(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {fieldLabel, Nothing, 24836, 89, False})
        Return fieldLabel
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control115() As LiteralControl
        ' Closes the caption cell and opens the first recordColumn cell, which receives URL1.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24925, 85, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlURL1() As HtmlGenericControl
        ' Container for the first URL value; only its ID is set here.
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        URL1 = div
        div.ID = "URL1"
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 25010, 36, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control116() As LiteralControl
        ' Leaves the first record cell for the spacerColumn cell that holds URLImage.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25046, 85, True})
        Return literal
    End Function

    ''' <summary>
    ''' Comparison image for the URL row, starting as compare_same.png, with the same
    ''' skin-then-properties order as the other images.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlURLImage() As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        URLImage = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "URLImage"
        image.ImageUrl = "~/images/compare_same.png"
        image.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 25131, 100, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control117() As LiteralControl
        ' Opens the second recordColumn cell, which receives URL2.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25231, 85, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlURL2() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        URL2 = div
        div.ID = "URL2"
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 25316, 36, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control118() As LiteralControl
        ' Closes the URL2 cell and the row and table opened by __BuildControl__control114, leaving
        ' indentation before the next row.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25352, 72, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the URL row as one div over four cells: caption, first value, comparison image and
    ''' second value, with a literal joining each pair of cells.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlURLDiv() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        URLDiv = div
        div.ID = "URLDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control114()
        Dim fieldLabel As Label
        Dim afterLabelLiteral As LiteralControl
        Dim oldValueDiv As HtmlGenericControl
        Dim afterOldValueLiteral As LiteralControl
        Dim compareImage As WebControls.Image
        Dim afterCompareLiteral As LiteralControl
        Dim newValueDiv As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        ' As in AccountTypeDiv, these calls fix render order; swapping a literal with the control
        ' beside it would move that control into the wrong cell.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        fieldLabel = __BuildControlURLLabel()
        parser.AddParsedSubObject(fieldLabel)
        afterLabelLiteral = __BuildControl__control115()
        parser.AddParsedSubObject(afterLabelLiteral)
        oldValueDiv = __BuildControlURL1()
        parser.AddParsedSubObject(oldValueDiv)
        afterOldValueLiteral = __BuildControl__control116()
        parser.AddParsedSubObject(afterOldValueLiteral)
        compareImage = __BuildControlURLImage()
        parser.AddParsedSubObject(compareImage)
        afterCompareLiteral = __BuildControl__control117()
        parser.AddParsedSubObject(afterCompareLiteral)
        newValueDiv = __BuildControlURL2()
        parser.AddParsedSubObject(newValueDiv)
        closingLiteral = __BuildControl__control118()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 24620, 810, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control119() As LiteralControl
        ' Whitespace-only separator, same text as __BuildControl__control113.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25430, 16, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control120() As LiteralControl
        ' Same opening text as __BuildControl__control114, here for the Password row, closed by
        ' __BuildControl__control124.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25483, 184, True})
        Return literal
    End Function

    ''' <summary>
    ''' Bold "Password" caption, built like URLLabel.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordLabel() As Label
        Dim fieldLabel As Label = New Label()
        PasswordLabel = fieldLabel
        ' The skin goes on first, so the ID and Text set next take precedence over any skin
        ' values.
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "PasswordLabel"
        fieldLabel.Text = "Password"
        DirectCast(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {fieldLabel, Nothing, 25667, 99, False})
        Return fieldLabel
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control121() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25766, 85, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPassword1() As HtmlGenericControl
        ' Container for the first password value; no text is set on it here.
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Password1 = div
        div.ID = "Password1"
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 25851, 41, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control122() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25892, 85, True})
        Return literal
    End Function

    ''' <summary>
    ''' Comparison image for the Password row, starting as compare_same.png.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordImage() As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        PasswordImage = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "PasswordImage"
        image.ImageUrl = "~/images/compare_same.png"
        image.ImageAlign = ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 25977, 105, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control123() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26082, 85, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPassword2() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Password2 = div
        div.ID = "Password2"
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 26167, 41, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control124() As LiteralControl
        ' Closes the Password2 cell, the row and the table opened by __BuildControl__control120.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26208, 72, True})
        Return literal
    End Function

    ''' <summary>
    ''' Password row, with the same nine-child layout as URLDiv: caption, Password1, PasswordImage
    ''' and Password2 each in their own cells, with literals between them.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordDiv() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        PasswordDiv = div
        div.ID = "PasswordDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control120()
        Dim fieldLabel As Label
        Dim afterLabelLiteral As LiteralControl
        Dim oldValueDiv As HtmlGenericControl
        Dim afterOldValueLiteral As LiteralControl
        Dim compareImage As WebControls.Image
        Dim afterCompareLiteral As LiteralControl
        Dim newValueDiv As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        fieldLabel = __BuildControlPasswordLabel()
        parser.AddParsedSubObject(fieldLabel)
        afterLabelLiteral = __BuildControl__control121()
        parser.AddParsedSubObject(afterLabelLiteral)
        oldValueDiv = __BuildControlPassword1()
        parser.AddParsedSubObject(oldValueDiv)
        afterOldValueLiteral = __BuildControl__control122()
        parser.AddParsedSubObject(afterOldValueLiteral)
        compareImage = __BuildControlPasswordImage()
        parser.AddParsedSubObject(compareImage)
        afterCompareLiteral = __BuildControl__control123()
        parser.AddParsedSubObject(afterCompareLiteral)
        newValueDiv = __BuildControlPassword2()
        parser.AddParsedSubObject(newValueDiv)
        closingLiteral = __BuildControl__control124()
        parser.AddParsedSubObject(closingLiteral)
        ' The container is traced only after its nine children are added.
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 25446, 840, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control125() As LiteralControl
        ' Unlike the other separators, it holds two line breaks, each followed by indentation; it
        ' still has no tags.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26286, 28, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control126() As LiteralControl
        ' Opens the Expiry Date row's table and fieldColumn cell for ExpiryDateLabel, with the
        ' same text as the other row openings.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26353, 184, True})
        Return literal
    End Function

    ''' <summary>
    ''' Bold "Expiry Date" caption, built like URLLabel.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlExpiryDateLabel() As Label
        Dim fieldLabel As Label = New Label()
        ExpiryDateLabel = fieldLabel
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "ExpiryDateLabel"
        fieldLabel.Text = "Expiry Date"
        DirectCast(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {fieldLabel, Nothing, 26537, 104, False})
        Return fieldLabel
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control127() As LiteralControl
        ' Closes the caption cell and opens the first recordColumn cell for ExpiryDate1.
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26641, 85, True})
        Return literal
    End Function

    ''' <summary>
    ''' Container for the first expiry date value; only its ID is set here.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlExpiryDate1() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        ExpiryDate1 = div
        div.ID = "ExpiryDate1"
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 26726, 43, False})
        Return div
    End Function

End Class
End Namespace
