' Builds the server controls that display generic fields 4 through 7 on a page that shows history,
' with each field laid out as a one-row table. Each row holds a bold caption label, a div for a
' first value, a middle cell with a comparison image, and a div for a second value. Each
' GenericFieldNDiv builder creates an outer div, then calls the small builders in a fixed order
' and adds each result as a child, so the literal HTML fragments and the server controls
' interleave into well-formed table markup. Every builder stores the control it makes in a page
' field of the same name, which is the state other page code uses to reach it. Each builder also
' passes the control and a short array to __PageInspector_SetTraceData before returning it.
Namespace ASP
Partial Public Class passwords_shared_viewhistory_aspx
    Inherits Global.passwords_Shared_viewhistory

    ''' <summary>
    ''' Returns a literal made only of two carriage-return and line-feed pairs followed by twelve
    ''' spaces, so it shapes the page source but adds nothing visible. Like every builder in this
    ''' class, it carries DebuggerNonUserCode, so the debugger steps over it by default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        ' The 16 here equals the length of this text, four line-break characters plus twelve
        ' spaces, and 16546 + 16 = 16562, the first number GenericField4Div passes. Most
        ' consecutive builders chain this way: adding the first two numbers gives the next
        ' builder's first number.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16546, 16, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the markup shared by every field block: a table with zero padding and zero spacing,
    ''' its single row, and its first cell. The cell is deliberately left open so that the caption
    ''' label, added next by the container, renders inside it. control65 closes this cell, so the
    ''' two literals must stay on either side of the label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <table cellpadding="""&Global.Microsoft.VisualBasic.ChrW(48)&""" cellspacing ="""&Global.Microsoft.VisualBasic.ChrW(48)&""" style="""&Global.Microsoft.VisualBasic.ChrW(98)&"order: 0px;"""&Global.Microsoft.VisualBasic.ChrW(62)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(102)&"ieldColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16604, 184, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the bold caption for field 4 and stores it in GenericField4Label first, so the page
    ''' field refers to this instance while its properties are still being set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Label() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        Me.GenericField4Label = ctrl
        ' The page's style sheet theme skin is applied before ID and Text are assigned, so these
        ' explicit values override any skin values for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4Label"
        ctrl.Text = "Generic Field 4"
        ' The bold weight is set through the attribute accessor rather than a typed property, so
        ' it reaches the rendered element as an inline style attribute. Every caption in this
        ' class uses the same value.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16788, 111, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the caption cell and opens the next cell with a different column class. The
    ''' GenericField4_1 div, added right after this literal, fills that cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(114)&"ecordColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16899, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds an empty div with a fixed ID to hold the first value of field 4. Nothing is added to
    ''' it here, so any content it shows comes from code that reaches it through the GenericField4_1
    ''' field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4_1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4_1 = ctrl
        ctrl.ID = "GenericField4_1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16984, 47, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the first value cell and opens the middle cell, whose class differs from both the
    ''' caption and value cells. This cell holds the comparison image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(115)&"pacerColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17031, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the image that sits between the two values of field 4. As with the label, the skin is
    ''' applied before ID and the image properties are set, so those explicit settings take
    ''' precedence.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Image() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Me.GenericField4Image = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4Image"
        ' The leading tilde makes the path application-relative. It is resolved against the
        ' application root when the image renders, so the URL still works if the page moves to
        ' another folder. All four fields start with this same image file.
        ctrl.ImageUrl = "~/images/compare_same.png"
        ' TextTop lines up the top of the image with the top of the tallest text on the same line,
        ' which keeps it level with the caption and value text beside it.
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17116, 110, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same text as control65: it closes the middle cell and opens the last value cell, leaving
    ''' that cell open for GenericField4_2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(114)&"ecordColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17226, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the second value holder for field 4, an empty div like GenericField4_1 but placed in
    ''' the last cell of the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4_2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4_2 = ctrl
        ctrl.ID = "GenericField4_2"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17311, 47, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the last cell, the row, and the table, then adds a line break and indentation.
    ''' Together with control64, it balances every tag that control64 opened, so field 4 renders as
    ''' one complete table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17358, 72, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the field 4 block. It creates the outer div, then builds and adds nine children in
    ''' this order: table-opening literal, caption label, cell break, first value div, cell break,
    ''' image, cell break, second value div, and closing literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4Div = ctrl
        ctrl.ID = "GenericField4Div"
        Dim __ctrl0 As System.Web.UI.LiteralControl = __BuildControl__control64()
        ' Viewing the div through IParserAccessor creates no new object: __parser and ctrl are the
        ' same control. AddParsedSubObject on it appends each child to the div's child controls,
        ' and children render in the order they were added.
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        ' The table markup is split across children, so the order of these calls is what makes it
        ' valid. For example, adding the label before __ctrl0 would render the caption before the
        ' table opens, outside any cell.
        __parser.AddParsedSubObject(__ctrl0)
        Dim __ctrl1 As System.Web.UI.WebControls.Label = __BuildControlGenericField4Label()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl = __BuildControl__control65()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField4_1()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.LiteralControl = __BuildControl__control66()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.WebControls.Image = __BuildControlGenericField4Image()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.LiteralControl = __BuildControl__control67()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField4_2()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.LiteralControl = __BuildControl__control68()
        __parser.AddParsedSubObject(__ctrl8)
        ' The pair 16562 and 874 sums to 17436, the first number control69 passes next. The
        ' children's pairs lie inside that span, running from 16604 up to 17358 + 72 = 17430. In
        ' every array in this class, the last element is True for a literal and False for any
        ' other control.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16562, 874, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal with the same text as control63, built with its own trace numbers.
    ''' It renders nothing visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17436, 16, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same table-opening text as control64. Field blocks 5 to 7 repeat field 4 with only IDs,
    ''' caption text, and trace numbers changed, so any markup change in one block must be made in
    ''' all four to keep the rows aligned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <table cellpadding="""&Global.Microsoft.VisualBasic.ChrW(48)&""" cellspacing ="""&Global.Microsoft.VisualBasic.ChrW(48)&""" style="""&Global.Microsoft.VisualBasic.ChrW(98)&"order: 0px;"""&Global.Microsoft.VisualBasic.ChrW(62)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(102)&"ieldColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17494, 184, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption label for field 5, built the same way as the field 4 label but with its own ID,
    ''' text, and page field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Label() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        Me.GenericField5Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5Label"
        ctrl.Text = "Generic Field 5"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17678, 111, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Cell break between the field 5 caption and its first value div, with the same text as
    ''' control65.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(114)&"ecordColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17789, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First value div for field 5. ASP.NET raises an error when two controls in one naming
    ''' container share an ID, and the field number in each ID here keeps these containers apart.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5_1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5_1 = ctrl
        ctrl.ID = "GenericField5_1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17874, 47, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the first value cell of field 5 and opens its middle cell for the comparison image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(115)&"pacerColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17921, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Comparison image for field 5, with the same URL and alignment as field 4, so all fields look
    ''' alike until other code changes them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Image() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Me.GenericField5Image = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5Image"
        ctrl.ImageUrl = "~/images/compare_same.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18006, 110, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the last value cell of field 5 and leaves it open for GenericField5_2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(114)&"ecordColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18116, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second value div for field 5. It is empty here, like every value div in this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5_2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5_2 = ctrl
        ctrl.ID = "GenericField5_2"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18201, 47, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the field 5 cell, row, and table with the same text as control68, balancing
    ''' control70.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18248, 72, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles field 5 in the same nine-step order as GenericField4Div. Its pair 17452 and 874
    ''' sums to 18326, the first number control75 uses next.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5Div = ctrl
        ctrl.ID = "GenericField5Div"
        Dim __ctrl0 As System.Web.UI.LiteralControl = __BuildControl__control70()
        ' The same interface view as in GenericField4Div. It must be taken from this block's own
        ' div, so each field's children attach only to their own container.
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl0)
        Dim __ctrl1 As System.Web.UI.WebControls.Label = __BuildControlGenericField5Label()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl = __BuildControl__control71()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField5_1()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.LiteralControl = __BuildControl__control72()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.WebControls.Image = __BuildControlGenericField5Image()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.LiteralControl = __BuildControl__control73()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField5_2()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.LiteralControl = __BuildControl__control74()
        __parser.AddParsedSubObject(__ctrl8)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17452, 874, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace separating blocks, with the same text and length as control63 and control69.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18326, 16, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the field 6 table and its caption cell, again matching control64 character for
    ''' character.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <table cellpadding="""&Global.Microsoft.VisualBasic.ChrW(48)&""" cellspacing ="""&Global.Microsoft.VisualBasic.ChrW(48)&""" style="""&Global.Microsoft.VisualBasic.ChrW(98)&"order: 0px;"""&Global.Microsoft.VisualBasic.ChrW(62)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(102)&"ieldColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18384, 184, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption label for field 6, skinned and styled exactly like the other captions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Label() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        Me.GenericField6Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Label"
        ctrl.Text = "Generic Field 6"
        ' "font-weight: 700" is the numeric CSS form of bold, the same weight used on every
        ' caption.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18568, 111, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Cell break between the field 6 caption and its first value div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(114)&"ecordColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18679, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First value div for field 6, empty when built and reachable through GenericField6_1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6_1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6_1 = ctrl
        ctrl.ID = "GenericField6_1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18764, 47, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the middle cell of field 6 for its comparison image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(115)&"pacerColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18811, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Comparison image for field 6. Storing it in GenericField6Image lets other code change its
    ''' URL for this field alone without affecting the other fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Image() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Me.GenericField6Image = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Image"
        ctrl.ImageUrl = "~/images/compare_same.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18896, 110, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the last value cell of field 6 for GenericField6_2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control79() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(114)&"ecordColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19006, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second value div for field 6, placed last in the row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6_2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6_2 = ctrl
        ctrl.ID = "GenericField6_2"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19091, 47, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the field 6 table, matching the opening in control76.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19138, 72, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles field 6 in the same order as the other blocks. Its pair 18342 and 874 sums to
    ''' 19216, the first number control81 uses next.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6Div = ctrl
        ctrl.ID = "GenericField6Div"
        Dim __ctrl0 As System.Web.UI.LiteralControl = __BuildControl__control76()
        ' Children are attached to the div through the parser interface, so their render order is
        ' the add order below.
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl0)
        Dim __ctrl1 As System.Web.UI.WebControls.Label = __BuildControlGenericField6Label()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl = __BuildControl__control77()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField6_1()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.LiteralControl = __BuildControl__control78()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.WebControls.Image = __BuildControlGenericField6Image()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.LiteralControl = __BuildControl__control79()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGenericField6_2()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.LiteralControl = __BuildControl__control80()
        __parser.AddParsedSubObject(__ctrl8)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18342, 874, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' This whitespace literal has thirteen trailing spaces instead of twelve, so its second trace
    ''' number is 17 rather than 16. The rendered output differs only in source indentation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19216, 17, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the field 7 table and caption cell with the same text as the other block openers. Its
    ''' first number, 19275, is 59 past control81's end at 19233, a gap like the one before each
    ''' earlier block's opener.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <table cellpadding="""&Global.Microsoft.VisualBasic.ChrW(48)&""" cellspacing ="""&Global.Microsoft.VisualBasic.ChrW(48)&""" style="""&Global.Microsoft.VisualBasic.ChrW(98)&"order: 0px;"""&Global.Microsoft.VisualBasic.ChrW(62)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(102)&"ieldColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19275, 184, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption label for field 7, built like the captions for fields 4 to 6.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7Label() As System.Web.UI.WebControls.Label
        Dim ctrl As New System.Web.UI.WebControls.Label()
        Me.GenericField7Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Label"
        ctrl.Text = "Generic Field 7"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19459, 111, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Cell break between the field 7 caption and its first value div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(114)&"ecordColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19570, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First value div for field 7, empty when built and reachable through GenericField7_1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7_1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7_1 = ctrl
        ctrl.ID = "GenericField7_1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19655, 47, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the middle cell of field 7, which holds its comparison image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(115)&"pacerColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19702, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Comparison image for field 7, with the same URL and TextTop alignment as the other fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7Image() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Me.GenericField7Image = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Image"
        ctrl.ImageUrl = "~/images/compare_same.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19787, 110, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the last value cell of field 7 with the same text as control67. Like every cell opener
    ''' here, it leaves the cell open for whichever child is added after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(60)&"/td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="""&Global.Microsoft.VisualBasic.ChrW(118)&"ertical-align: top;"""&Global.Microsoft.VisualBasic.ChrW(32)&"class="""&Global.Microsoft.VisualBasic.ChrW(114)&"ecordColumn"""&Global.Microsoft.VisualBasic.ChrW(62)&"")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19897, 85, True})
        Return ctrl
    End Function

End Class
End Namespace
