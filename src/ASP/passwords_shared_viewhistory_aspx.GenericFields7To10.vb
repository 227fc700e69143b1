Namespace ASP
Partial Public Class passwords_shared_viewhistory_aspx
    Inherits Global.passwords_Shared_viewhistory

    ''' <summary>
    ''' Marked as non-user code, so with Just My Code enabled the debugger steps over this builder,
    ''' as it does over every builder here. It produces the empty div that
    ''' __BuildControlGenericField7Div appends as its eighth child, between two literal children.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField7_2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Passing "div" fixes the tag, so the control renders as a div element with its attributes
        ' and any children it later gains; this builder adds none.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field and the ID are both set on the one new instance. Each call creates a
        ' fresh div and overwrites the field, so a second call would leave the field pointing at a
        ' div that is not the one in the tree built by the first call.
        Me.GenericField7_2 = __ctrl
        ' FindControl matches on this ID, and the rendered id attribute is derived from it, so it
        ' must stay unique within its naming container.
        Me.GenericField7_2.ID = "GenericField7_2"
        ' The trace call receives the control, Nothing, two fixed integers and a flag. Throughout
        ' this file the flag is False for controls given an ID and True for plain literal text,
        ' and the integers are passed as they stand.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19982, 47, False)
        ' Returned with no children, so it renders as an empty div unless content is added to it
        ' later.
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control86() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' ChrW(13) & ChrW(10) forms a CRLF line break, and the trailing spaces indent whatever
        ' follows in the page source. The text holds only closing tags for a cell, a row and a
        ' table, so the markup is well formed only when this is the last child, placed after
        ' literals that opened them.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                    </tr>" & ChrW(13) & ChrW(10) & "                </table>" & ChrW(13) & ChrW(10) & "            ")
        ' True marks this as literal text, as in every other LiteralControl builder here.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20029, 72, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles field 7's block: a div whose nine children alternate literal text with the label,
    ''' the first inner div, the image and the second inner div. Each child comes from its own
    ''' builder and is appended as soon as it is built, so the order of the steps below is exactly
    ''' the render order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField7Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7Div = __ctrl
        Me.GenericField7Div.ID = "GenericField7Div"
        ' AddParsedSubObject on a Control appends the object to its Controls collection. Every
        ' Control implements IParserAccessor, so this cast cannot fail.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' The literal children carry the table, row and cell tags around the controls. Moving any
        ' append step would shift a control into a different cell or break the table nesting.
        __ctrl1 = Me.__BuildControl__control82
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlGenericField7Label
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control83
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The first inner div goes in fourth, between two literals; that slot decides which cell
        ' its content appears in.
        __ctrl4 = Me.__BuildControlGenericField7_1
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control84
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
        ' The image sits between the two inner divs, so it renders in the cell between theirs.
        __ctrl6 = Me.__BuildControlGenericField7Image
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control85
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGenericField7_2
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control86
        __parser.AddParsedSubObject(__ctrl9)
        ' The trace call comes only after all nine children are appended, so it receives the
        ' finished div.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19233, 874, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control87() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Two line breaks and indentation only. It adds no elements, so it affects the layout of
        ' the page source and not the element structure.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20107, 16, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control88() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens a borderless table with zero padding and spacing, one row, and a top-aligned cell
        ' of class fieldColumn. The cell is left open for the label. Doubled quotes in the VB
        ' string become single quote characters in the output, and the text is emitted exactly as
        ' written.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & ChrW(13) & ChrW(10) & "                    <tr>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20165, 184, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField8Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField8Label = __ctrl
        ' Applies the page's style sheet theme skin for Label first. ID, Text and the style
        ' attribute are assigned afterward, so those assignments win over any value the skin sets
        ' for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField8Label"
        ' Fixed caption. This builder reads no data, so the label shows this text until other code
        ' changes it.
        __ctrl.Text = "Generic Field 8"
        ' Bold comes from the raw style attribute and not from the Font property, so reading
        ' Font.Bold on this label does not report it.
        __ctrl.Attributes("style") = "font-weight: 700;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20349, 111, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control89() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the label cell and opens the first recordColumn cell, which receives
        ' GenericField8_1 next.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20460, 85, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same shape as the field 7 divs: an empty, ID-bearing div that becomes the whole content of
    ''' the first recordColumn cell of field 8.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField8_1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8_1 = __ctrl
        Me.GenericField8_1.ID = "GenericField8_1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20545, 47, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control90() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the first value cell and opens the spacerColumn cell that holds
        ' GenericField8Image.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20592, 85, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds field 8's image, which is appended sixth and so sits alone in the spacerColumn cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField8Image() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.GenericField8Image = __ctrl
        ' Skin first, as for the labels, so the ID, ImageUrl and ImageAlign set below override any
        ' skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField8Image"
        ' "~/" marks an application-relative path, which the Image control resolves against the
        ' application root when it renders, so the URL holds under any virtual directory. Fields
        ' 8, 9 and 10 all start with this same image.
        __ctrl.ImageUrl = "~/images/compare_same.png"
        ' TextTop aligns the top of the image with the top of the tallest text on its line.
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20677, 110, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control91() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens the second recordColumn cell, giving the row value, spacer, value after the label
        ' cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20787, 85, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField8_2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8_2 = __ctrl
        Me.GenericField8_2.ID = "GenericField8_2"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20872, 47, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control92() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the last cell, the row and the table that control88 opened, ending field 8's
        ' table.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                    </tr>" & ChrW(13) & ChrW(10) & "                </table>" & ChrW(13) & ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20919, 72, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles field 8's block. Traced through the appends below, it renders as a div holding one
    ''' table: fieldColumn cell with the label's span, recordColumn cell with div GenericField8_1,
    ''' spacerColumn cell with the image, recordColumn cell with div GenericField8_2, then the row
    ''' and table close.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField8Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8Div = __ctrl
        Me.GenericField8Div.ID = "GenericField8Div"
        ' The cast gives access to AddParsedSubObject, and each call appends in order to the div's
        ' Controls collection.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' The table-opening literal must come first, since every later child lives inside a cell
        ' it opens.
        __ctrl1 = Me.__BuildControl__control88
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlGenericField8Label
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control89
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlGenericField8_1
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        ' Example of why order matters: if the image were appended before control90, it would land
        ' in the first recordColumn cell beside GenericField8_1, and the spacerColumn cell would
        ' render empty.
        __ctrl5 = Me.__BuildControl__control90
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
        __ctrl6 = Me.__BuildControlGenericField8Image
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control91
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGenericField8_2
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        ' The closing literal must be appended last, or controls appended after it would fall
        ' outside the table.
        __ctrl9 = Me.__BuildControl__control92
        __parser.AddParsedSubObject(__ctrl9)
        ' Traced after the children, like the other Div builders.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20123, 874, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace-only literal with the same text as control87: two line breaks and
        ' indentation, no elements.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20997, 16, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control94() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Same opening markup as control88 and control100, starting field 9's table with the
        ' fieldColumn cell left open.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & ChrW(13) & ChrW(10) & "                    <tr>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21055, 184, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField9Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField9Label = __ctrl
        ' Skin before properties, so the assignments below take precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField9Label"
        __ctrl.Text = "Generic Field 9"
        __ctrl.Attributes("style") = "font-weight: 700;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21239, 111, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control95() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the label cell and opens the first recordColumn cell for GenericField9_1.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21350, 85, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField9_1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9_1 = __ctrl
        Me.GenericField9_1.ID = "GenericField9_1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21435, 47, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control96() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the first value cell and opens the spacerColumn cell for the image.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21482, 85, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField9Image() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.GenericField9Image = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField9Image"
        ' Same application-relative image as fields 8 and 10, resolved against the application
        ' root at render time.
        __ctrl.ImageUrl = "~/images/compare_same.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21567, 110, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control97() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens field 9's second recordColumn cell for GenericField9_2.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21677, 85, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField9_2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9_2 = __ctrl
        Me.GenericField9_2.ID = "GenericField9_2"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21762, 47, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control98() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the last cell, row and table opened by control94.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                    </tr>" & ChrW(13) & ChrW(10) & "                </table>" & ChrW(13) & ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21809, 72, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField9Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9Div = __ctrl
        Me.GenericField9Div.ID = "GenericField9Div"
        ' AddParsedSubObject appends to the Controls collection, so the call order is the render
        ' order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' Table opener first; the label that follows lands in the fieldColumn cell.
        __ctrl1 = Me.__BuildControl__control94
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlGenericField9Label
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control95
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlGenericField9_1
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control96
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
        __ctrl6 = Me.__BuildControlGenericField9Image
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control97
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGenericField9_2
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        ' Closing literal last, so nothing renders outside the table after it.
        __ctrl9 = Me.__BuildControl__control98
        __parser.AddParsedSubObject(__ctrl9)
        ' Trace after all children are in place.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21013, 874, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control99() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace-only literal: line breaks and indentation, no markup.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21887, 16, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control100() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens field 10's table, row and fieldColumn cell, text identical to the other table
        ' openers.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & ChrW(13) & ChrW(10) & "                    <tr>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21946, 184, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField10Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField10Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField10Label"
        ' Fixed caption, shown until other code changes it.
        __ctrl.Text = "Generic Field 10"
        __ctrl.Attributes("style") = "font-weight: 700;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22130, 113, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control101() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the label cell and opens the first recordColumn cell for GenericField10_1.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22243, 85, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField10_1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10_1 = __ctrl
        Me.GenericField10_1.ID = "GenericField10_1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22328, 48, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control102() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the first value cell and opens the spacerColumn cell for GenericField10Image.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22376, 85, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField10Image() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.GenericField10Image = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField10Image"
        ' Application-relative URL, resolved at render time; the same starting image as fields 8
        ' and 9.
        __ctrl.ImageUrl = "~/images/compare_same.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22461, 111, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control103() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens the second recordColumn cell for GenericField10_2.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22572, 85, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField10_2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10_2 = __ctrl
        Me.GenericField10_2.ID = "GenericField10_2"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22657, 48, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control104() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the last cell, row and table opened by control100.
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & ChrW(13) & ChrW(10) & "                    </tr>" & ChrW(13) & ChrW(10) & "                </table>" & ChrW(13) & ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22705, 72, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenericField10Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10Div = __ctrl
        Me.GenericField10Div.ID = "GenericField10Div"
        ' Each AddParsedSubObject call appends in order, so these steps fix the render order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' The table opener must come first so that every following control sits inside a cell.
        __ctrl1 = Me.__BuildControl__control100
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlGenericField10Label
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control101
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlGenericField10_1
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control102
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
        __ctrl6 = Me.__BuildControlGenericField10Image
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control103
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGenericField10_2
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        ' Closing literal last, balancing the tags opened by control100.
        __ctrl9 = Me.__BuildControl__control104
        __parser.AddParsedSubObject(__ctrl9)
        ' Traced once the div holds all nine children.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21903, 880, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control105() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace-only literal, the same text as control87, 93 and 99.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22783, 16, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens a table, a row and a fieldColumn cell, and leaves all three open. Like the other
        ' openers, it yields well-formed markup only when closing literals follow it in the same
        ' parent.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & ChrW(13) & ChrW(10) & "                    <tr>" & ChrW(13) & ChrW(10) & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22839, 184, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAccountTypeLabel() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.AccountTypeLabel = __ctrl
        ' Skin first, then properties, so the ID, text and bold style set below take precedence
        ' over skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AccountTypeLabel"
        ' Fixed caption text; this builder reads no data.
        __ctrl.Text = "Account Type"
        ' Bold comes from the raw style attribute, so Font.Bold does not reflect it.
        __ctrl.Attributes("style") = "font-weight: 700;"
        ' False marks an ID-bearing control, as for the other labels.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 23023, 106, False)
        Return __ctrl
    End Function

End Class
End Namespace
