Option Strict On
Option Explicit On

Imports System.Diagnostics.CodeAnalysis
Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    
    Partial Public Class passwords_shared_viewhistory_aspx
        Inherits Global.passwords_Shared_viewhistory

        '''<summary>
        '''__BuildControl__control20 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control20() As Global.System.Web.UI.LiteralControl
            ' Returns one fixed HTML fragment that starts with </div></td>. It only produces
            ' balanced markup when it follows content that opened a div inside a table cell. For
            ' that reason TopHorizLine adds it as its last child, after __BuildControl__control19
            ' and __BuildControlImage4.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' The new cell draws a box 5px tall with top, left and right borders but no bottom
            ' border, so it reads as the top edge of a frame. Under the default content-box sizing
            ' its outer width is 298 + 5 + 3 padding + 1 + 1 border = 308px, and the -4px margin
            ' shifts it 4px left. After the cell, the fragment closes the row and the table.
            __ctrl = New Global.System.Web.UI.LiteralControl("</div></td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn""><div style=""margin-left: -4px; width: 298px; height: 5px; border-top: 1px solid #e5e5e5; border-left: 1px solid #e5e5e5; border-right: 1px solid #e5e5e5; background-color: #f5f6f7; padding-left: 5px; padding-right: 3px;""></div></td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            
            ' Every builder shown here makes this call before returning. It passes the new
            ' control, Nothing, two numbers and a Boolean in an object array to
            ' __PageInspector_SetTraceData. In the builders shown, the Boolean is True for each
            ' literal fragment and False for each named control.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10026, 390, True})
            
            ' The literal is returned without being attached to anything. The calling builder
            ' attaches it to its parent through AddParsedSubObject, so the call order there
            ' decides where this markup renders.
            Return __ctrl
        End Function
        
        '''<summary>
        '''TopHorizLine control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTopHorizLine() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds the 5px-high div whose children are a literal, an image and the closing
            ' literal from __BuildControl__control20, in that order. Together the three children
            ' emit one run of HTML inside the div.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ' The page field is assigned before any property is set, so other code of this partial
            ' class that reads TopHorizLine gets this exact instance. Calling the builder again
            ' would create a new div and repoint the field away from the one already placed in the
            ' tree.
            Me.TopHorizLine = __ctrl
            
            ' The rendered id and the ClientID derive from this ID. Changing it alters the
            ' markup's id but not the field name used in code.
            __ctrl.ID = "TopHorizLine"
            ' The inline height keeps the wrapper at 5px, the same as the bordered box that
            ' __BuildControl__control20 draws inside it.
            __ctrl.Attributes("style") = "height: 5px;"
            
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl
            ' The opening literal is built and added first. Children render in the order of the
            ' AddParsedSubObject calls, so this fragment's markup precedes the image.
            __ctrl1 = Me.__BuildControl__control19
            
            Dim __parser As Global.System.Web.UI.IParserAccessor
            ' Casting to IParserAccessor gives access to AddParsedSubObject. On a Control, that
            ' method appends the object to the Controls collection.
            __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
            ' The image is added between the two literals, so it renders between their markup.
            ' Added after __BuildControl__control20, it would fall outside the cell and table that
            ' fragment closes.
            __ctrl2 = Me.__BuildControlImage4
            
            __parser.AddParsedSubObject(__ctrl2)
            
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            ' This fragment must be the last child. It closes the div and cell and then the whole
            ' table, so a child added after it would render outside that table.
            __ctrl3 = Me.__BuildControl__control20
            
            __parser.AddParsedSubObject(__ctrl3)
            
            ' The parent's trace call runs after all three children were built, so each child's
            ' own call happens before this one.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9261, 1161, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control21 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control21() As Global.System.Web.UI.LiteralControl
            ' Holds two line breaks and twelve spaces and no tags. It only keeps the rendered HTML
            ' laid out between blocks; it adds nothing to the page structure.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10422, 16, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control22 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control22() As Global.System.Web.UI.LiteralControl
            ' Opens a borderless table, its row and a first cell of class fieldColumn, and leaves
            ' all three open. Inside ChangedByDiv they are closed by __BuildControl__control26,
            ' the last child added there.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Zero cellpadding, zero cellspacing and a 0px border remove the browser's default
            ' gaps, so the row's four cells sit flush. Any spacing then comes from the
            ' fieldColumn, recordColumn and spacerColumn classes.
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10476, 184, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''ChangedByLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlChangedByLabel() As Global.System.Web.UI.WebControls.Label
            ' Builds the bold caption that fills the fieldColumn cell of the Changed By row.
            Dim __ctrl As Global.System.Web.UI.WebControls.Label
            __ctrl = New Global.System.Web.UI.WebControls.Label
            Me.ChangedByLabel = __ctrl
            
            ' The stylesheet theme skin is applied before Text and style are set. The explicit
            ' values below therefore overwrite whatever the skin gives for those same properties,
            ' while skin values for other properties remain.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ChangedByLabel"
            ' The caption text is fixed. The row's varying content goes in the ChangedBy1 and
            ' ChangedBy2 divs, not in this label.
            __ctrl.Text = "Changed By"
            ' Bold comes from a raw style attribute written onto the rendered span, not from the
            ' Font settings of the Label.
            __ctrl.Attributes("style") = "font-weight: 700;"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10660, 102, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control23 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control23() As Global.System.Web.UI.LiteralControl
            ' Closes the caption cell and opens the first recordColumn cell, the one that
            ' ChangedBy1 fills.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10762, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''ChangedBy1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlChangedBy1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds an empty div with only an ID, no children and no other attributes. It renders
            ' as an empty element unless content is put into it through the ChangedBy1 field.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ' The field lets code in this partial class fill or hide this cell's div. It points at
            ' the instance created by this call.
            Me.ChangedBy1 = __ctrl
            
            __ctrl.ID = "ChangedBy1"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10847, 42, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control24 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control24() As Global.System.Web.UI.LiteralControl
            ' Closes the first recordColumn cell and opens the spacerColumn cell that holds
            ' ChangedByImage between the two value divs.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10889, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''ChangedByImage control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlChangedByImage() As Global.System.Web.UI.WebControls.Image
            ' Builds the icon that sits in the spacerColumn cell between ChangedBy1 and
            ' ChangedBy2.
            Dim __ctrl As Global.System.Web.UI.WebControls.Image
            __ctrl = New Global.System.Web.UI.WebControls.Image
            Me.ChangedByImage = __ctrl
            
            ' The skin is applied before ImageUrl and ImageAlign, so those two explicit settings
            ' take precedence over any value the skin sets for them.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ChangedByImage"
            ' The ~ prefix is resolved against the application root at render time, so the path
            ' works from any folder depth. TitleImage and UserNameImage start with this same
            ' image.
            __ctrl.ImageUrl = "~/images/compare_same.png"
            ' TextTop is rendered as the image's align attribute. It lines the image's top up with
            ' the top of the tallest text on the line.
            __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.TextTop
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10974, 106, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control25 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control25() As Global.System.Web.UI.LiteralControl
            ' Closes the spacer cell and opens the second recordColumn cell, which ChangedBy2
            ' fills. Its text matches __BuildControl__control23, but each call returns a separate
            ' LiteralControl because a control can have only one parent.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11080, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''ChangedBy2 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlChangedBy2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds the second empty value div, the one on the far side of the image from
            ' ChangedBy1. It has only an ID, so it renders empty unless filled through its field.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.ChangedBy2 = __ctrl
            
            __ctrl.ID = "ChangedBy2"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11165, 42, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control26 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control26() As Global.System.Web.UI.LiteralControl
            ' Closes the last cell, the row and the table opened by __BuildControl__control22.
            ' These closing tags assume exactly those three elements are still open.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11207, 72, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''ChangedByDiv control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlChangedByDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Assembles the Changed By row from nine children added in a fixed order. The order
            ' is: opening table fragment, caption label, cell break, ChangedBy1, cell break,
            ' image, cell break, ChangedBy2, closing fragment. That sequence renders as one table
            ' row: caption | value | image | value.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.ChangedByDiv = __ctrl
            
            ' The ID is set before any children are added, so the container is identified before
            ' its contents are attached.
            __ctrl.ID = "ChangedByDiv"
            
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl
            ' The opening fragment is built first because every later child renders inside the
            ' table and cell it opens.
            __ctrl1 = Me.__BuildControl__control22
            
            Dim __parser As Global.System.Web.UI.IParserAccessor
            ' One IParserAccessor reference is reused for all nine AddParsedSubObject calls below,
            ' so all children land in this div's Controls collection.
            __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
            ' The label is added right after the opening fragment so it lands inside the
            ' fieldColumn cell.
            __ctrl2 = Me.__BuildControlChangedByLabel
            
            __parser.AddParsedSubObject(__ctrl2)
            
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            __ctrl3 = Me.__BuildControl__control23
            
            __parser.AddParsedSubObject(__ctrl3)
            
            Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Added after __BuildControl__control23, this div renders inside the first
            ' recordColumn cell.
            __ctrl4 = Me.__BuildControlChangedBy1
            
            __parser.AddParsedSubObject(__ctrl4)
            
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl
            __ctrl5 = Me.__BuildControl__control24
            
            __parser.AddParsedSubObject(__ctrl5)
            
            Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
            ' Added after __BuildControl__control24, the image renders inside the spacerColumn
            ' cell.
            __ctrl6 = Me.__BuildControlChangedByImage
            
            __parser.AddParsedSubObject(__ctrl6)
            
            Dim __ctrl7 As Global.System.Web.UI.LiteralControl
            __ctrl7 = Me.__BuildControl__control25
            
            __parser.AddParsedSubObject(__ctrl7)
            
            Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Added after __BuildControl__control25, this div renders inside the second
            ' recordColumn cell.
            __ctrl8 = Me.__BuildControlChangedBy2
            
            __parser.AddParsedSubObject(__ctrl8)
            
            Dim __ctrl9 As Global.System.Web.UI.LiteralControl
            ' The closing fragment comes last. Adding another child after it would place that
            ' child outside the row's table but still inside ChangedByDiv.
            __ctrl9 = Me.__BuildControl__control26
            
            __parser.AddParsedSubObject(__ctrl9)
            
            ' The container's trace call runs only after all nine children were built and added.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10438, 847, False})
            
            ' Returns the whole row container. Setting Visible to False on this div stops it and
            ' all nine children from rendering, which removes the row in one step.
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control27 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control27() As Global.System.Web.UI.LiteralControl
            ' A whitespace-only separator between the Changed By and Title blocks, with no tags.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11285, 16, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control28 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control28() As Global.System.Web.UI.LiteralControl
            ' Opens the Title row's table, row and fieldColumn cell, in the same layout as the
            ' Changed By row. __BuildControl__control32 closes them as the last child of TitleDiv.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11335, 184, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''TitleLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTitleLabel() As Global.System.Web.UI.WebControls.Label
            ' Builds the bold "Title" caption for the fieldColumn cell of the Title row.
            Dim __ctrl As Global.System.Web.UI.WebControls.Label
            __ctrl = New Global.System.Web.UI.WebControls.Label
            Me.TitleLabel = __ctrl
            
            ' The skin is applied first so the Text and inline style set next override any skin
            ' values for them.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TitleLabel"
            __ctrl.Text = "Title"
            ' As with the other captions, bold is written as an inline style on the rendered span.
            __ctrl.Attributes("style") = "font-weight: 700;"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11519, 93, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control29 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control29() As Global.System.Web.UI.LiteralControl
            ' Closes the Title caption cell and opens the first recordColumn cell, which Title1
            ' fills.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11612, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''Title1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTitle1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds an empty div with only an ID. It fills the Title row's first recordColumn
            ' cell and renders empty unless content is set through the Title1 field.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.Title1 = __ctrl
            
            __ctrl.ID = "Title1"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11697, 38, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control30 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control30() As Global.System.Web.UI.LiteralControl
            ' Closes the first Title value cell and opens the spacerColumn cell for TitleImage.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11735, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''TitleImage control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTitleImage() As Global.System.Web.UI.WebControls.Image
            ' Builds the Title row's icon. It starts with the same image and alignment as
            ' ChangedByImage.
            Dim __ctrl As Global.System.Web.UI.WebControls.Image
            __ctrl = New Global.System.Web.UI.WebControls.Image
            Me.TitleImage = __ctrl
            
            ' The skin is applied before the explicit ImageUrl and ImageAlign, so those two values
            ' take precedence.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TitleImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.TextTop
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11820, 102, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control31 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control31() As Global.System.Web.UI.LiteralControl
            ' Opens the second recordColumn cell of the Title row, for Title2. It uses the same
            ' markup as __BuildControl__control29 but is a separate instance.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11922, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''Title2 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTitle2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds the Title row's second empty value div. It has only an ID and sits to the
            ' right of TitleImage.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.Title2 = __ctrl
            
            __ctrl.ID = "Title2"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12007, 38, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control32 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control32() As Global.System.Web.UI.LiteralControl
            ' Closes the cell, row and table opened by __BuildControl__control28, so it must
            ' remain the final child of TitleDiv.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12045, 72, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''TitleDiv control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTitleDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Assembles the Title row with the same nine-child order as ChangedByDiv: open table,
            ' caption, break, Title1, break, image, break, Title2, close. Every tag each fragment
            ' leaves open is closed by a later fragment in this div.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.TitleDiv = __ctrl
            
            __ctrl.ID = "TitleDiv"
            
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl
            ' The opening table fragment must precede every other child of TitleDiv.
            __ctrl1 = Me.__BuildControl__control28
            
            Dim __parser As Global.System.Web.UI.IParserAccessor
            __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
            ' The caption goes directly after the opening fragment so it sits in the fieldColumn
            ' cell.
            __ctrl2 = Me.__BuildControlTitleLabel
            
            __parser.AddParsedSubObject(__ctrl2)
            
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            __ctrl3 = Me.__BuildControl__control29
            
            __parser.AddParsedSubObject(__ctrl3)
            
            Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Following __BuildControl__control29, Title1 renders in the first recordColumn cell.
            __ctrl4 = Me.__BuildControlTitle1
            
            __parser.AddParsedSubObject(__ctrl4)
            
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl
            __ctrl5 = Me.__BuildControl__control30
            
            __parser.AddParsedSubObject(__ctrl5)
            
            Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
            ' Following __BuildControl__control30, the image renders in the spacerColumn cell.
            __ctrl6 = Me.__BuildControlTitleImage
            
            __parser.AddParsedSubObject(__ctrl6)
            
            Dim __ctrl7 As Global.System.Web.UI.LiteralControl
            __ctrl7 = Me.__BuildControl__control31
            
            __parser.AddParsedSubObject(__ctrl7)
            
            Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Following __BuildControl__control31, Title2 renders in the second recordColumn cell.
            __ctrl8 = Me.__BuildControlTitle2
            
            __parser.AddParsedSubObject(__ctrl8)
            
            Dim __ctrl9 As Global.System.Web.UI.LiteralControl
            ' The closing fragment is added last so the table ends after Title2.
            __ctrl9 = Me.__BuildControl__control32
            
            __parser.AddParsedSubObject(__ctrl9)
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11301, 822, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control33 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control33() As Global.System.Web.UI.LiteralControl
            ' A whitespace-only separator of a line break, spaces, another line break and twelve
            ' spaces. It carries no markup.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                         " & vbCrLf & "            ")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12123, 41, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control34 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control34() As Global.System.Web.UI.LiteralControl
            ' Opens the UserName row's table, row and fieldColumn cell. __BuildControl__control38
            ' closes them as the last child of UserNameDiv.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12201, 184, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''UserNameLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlUserNameLabel() As Global.System.Web.UI.WebControls.Label
            ' Builds the bold "UserName" caption for the fieldColumn cell of the UserName row.
            Dim __ctrl As Global.System.Web.UI.WebControls.Label
            __ctrl = New Global.System.Web.UI.WebControls.Label
            Me.UserNameLabel = __ctrl
            
            ' The skin is applied before Text and style so these explicit values override any skin
            ' settings for them.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserNameLabel"
            __ctrl.Text = "UserName"
            __ctrl.Attributes("style") = "font-weight: 700;"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12385, 99, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control35 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control35() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Closes the UserName caption cell and opens the first recordColumn cell for
            ' UserName1.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12484, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''UserName1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlUserName1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds an empty div with only an ID. It fills the UserName row's first value cell
            ' and has no content until set through the UserName1 field.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.UserName1 = __ctrl
            
            __ctrl.ID = "UserName1"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12569, 41, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control36 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Closes the first UserName value cell and opens the spacerColumn cell that holds
            ' UserNameImage.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12610, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''UserNameImage control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlUserNameImage() As Global.System.Web.UI.WebControls.Image
            ' Builds the UserName row's icon with the same starting image and TextTop alignment as
            ' the other rows' icons.
            Dim __ctrl As Global.System.Web.UI.WebControls.Image
            __ctrl = New Global.System.Web.UI.WebControls.Image
            Me.UserNameImage = __ctrl
            
            ' The skin is applied before ImageUrl and ImageAlign, so those explicit values win.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserNameImage"
            __ctrl.ImageUrl = "~/images/compare_same.png"
            __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.TextTop
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12695, 104, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control37 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control37() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Opens the second recordColumn cell of the UserName row, for UserName2. It is a
            ' separate instance from the identical __BuildControl__control35.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12799, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''UserName2 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlUserName2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds the second empty value div of the UserName row. It renders empty unless
            ' filled through the UserName2 field.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.UserName2 = __ctrl
            
            __ctrl.ID = "UserName2"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12884, 41, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control38 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control38() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Closes the cell, row and table opened by __BuildControl__control34. Any child added
            ' to UserNameDiv after it would render outside the table.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12925, 72, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''UserNameDiv control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlUserNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Assembles the UserName row with the same nine-child sequence as the Changed By and
            ' Title rows. The interleaving of literals and controls is what keeps the table's tags
            ' balanced.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.UserNameDiv = __ctrl
            
            __ctrl.ID = "UserNameDiv"
            
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl
            ' The opening table fragment is built and added before every other child of
            ' UserNameDiv.
            __ctrl1 = Me.__BuildControl__control34
            
            Dim __parser As Global.System.Web.UI.IParserAccessor
            __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
            ' The caption follows the opening fragment so it lands in the fieldColumn cell.
            __ctrl2 = Me.__BuildControlUserNameLabel
            
            __parser.AddParsedSubObject(__ctrl2)
            
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            __ctrl3 = Me.__BuildControl__control35
            
            __parser.AddParsedSubObject(__ctrl3)
            
            Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Placed after __BuildControl__control35, UserName1 renders in the first recordColumn
            ' cell.
            __ctrl4 = Me.__BuildControlUserName1
            
            __parser.AddParsedSubObject(__ctrl4)
            
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl
            __ctrl5 = Me.__BuildControl__control36
            
            __parser.AddParsedSubObject(__ctrl5)
            
            Dim __ctrl6 As Global.System.Web.UI.WebControls.Image
            ' Placed after __BuildControl__control36, the image renders in the spacerColumn cell.
            __ctrl6 = Me.__BuildControlUserNameImage
            
            __parser.AddParsedSubObject(__ctrl6)
            
            Dim __ctrl7 As Global.System.Web.UI.LiteralControl
            __ctrl7 = Me.__BuildControl__control37
            
            __parser.AddParsedSubObject(__ctrl7)
            
            Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Placed after __BuildControl__control37, UserName2 renders in the second recordColumn
            ' cell.
            __ctrl8 = Me.__BuildControlUserName2
            
            __parser.AddParsedSubObject(__ctrl8)
            
            Dim __ctrl9 As Global.System.Web.UI.LiteralControl
            ' The closing fragment is added last, ending the row's table after UserName2.
            __ctrl9 = Me.__BuildControl__control38
            
            __parser.AddParsedSubObject(__ctrl9)
            
            ' The trace call for UserNameDiv runs after all nine of its children were built and
            ' added.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12164, 839, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control39 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control39() As Global.System.Web.UI.LiteralControl
            ' A whitespace-only separator between the UserName and Description blocks, with no
            ' tags.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13003, 16, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control40 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control40() As Global.System.Web.UI.LiteralControl
            ' Opens the Description row's table, row and fieldColumn cell, in the same layout as
            ' the other rows, and leaves all three open for the fragments that follow.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13059, 184, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''DescriptionLabel control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDescriptionLabel() As Global.System.Web.UI.WebControls.Label
            ' Builds the bold "Description" caption for the fieldColumn cell of the Description
            ' row.
            Dim __ctrl As Global.System.Web.UI.WebControls.Label
            __ctrl = New Global.System.Web.UI.WebControls.Label
            Me.DescriptionLabel = __ctrl
            
            ' The skin is applied first so the Text and inline style assigned afterwards override
            ' any skin values for them.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DescriptionLabel"
            __ctrl.Text = "Description"
            __ctrl.Attributes("style") = "font-weight: 700;"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13243, 105, False})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''__BuildControl__control41 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control41() As Global.System.Web.UI.LiteralControl
            ' Closes the Description caption cell and opens the first recordColumn cell, which
            ' Description1 fills.
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13348, 85, True})
            
            Return __ctrl
        End Function
        
        '''<summary>
        '''Description1 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDescription1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' Builds an empty div with only an ID for the Description row's first value cell. It
            ' renders empty unless content is set through the Description1 field.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ' The field points at this instance, so code in this partial class can fill or hide
            ' this cell's div through it.
            Me.Description1 = __ctrl
            
            __ctrl.ID = "Description1"
            
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13433, 44, False})
            
            Return __ctrl
        End Function
        
    End Class
End Namespace
