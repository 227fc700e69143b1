Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewhistory_aspx
    Inherits Global.passwords_Shared_viewhistory

    <DebuggerNonUserCode>
    Private Function __BuildControl__control107() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">" & vbCrLf & "                            <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 23129
        traceData(3) = 274
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType1Image() As WebControls.Image
        Dim result As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        AccountType1Image = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "AccountType1Image"
        image.ImageAlign = ImageAlign.AbsMiddle
        image.ImageUrl = "~/images/spacer.gif"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 23403
        traceData(3) = 105
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control108() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 23508
        traceData(3) = 75
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        AccountType1 = div
        div.ID = "AccountType1"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 23583
        traceData(3) = 44
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control109() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 23627
        traceData(3) = 189
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountTypeImage() As WebControls.Image
        Dim result As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        AccountTypeImage = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "AccountTypeImage"
        image.ImageUrl = "~/images/compare_same.png"
        image.ImageAlign = ImageAlign.TextTop
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 23816
        traceData(3) = 108
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control110() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">" & vbCrLf & "                            <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 23924
        traceData(3) = 274
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType2Image() As WebControls.Image
        Dim result As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        AccountType2Image = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "AccountType2Image"
        image.ImageAlign = ImageAlign.AbsMiddle
        image.ImageUrl = "~/images/spacer.gif"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 24198
        traceData(3) = 105
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control111() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24303
        traceData(3) = 75
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        AccountType2 = div
        div.ID = "AccountType2"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 24378
        traceData(3) = 44
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control112() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24422
        traceData(3) = 176
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountTypeDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        AccountTypeDiv = div
        div.ID = "AccountTypeDiv"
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
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 22799
        traceData(3) = 1805
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control113() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24604
        traceData(3) = 16
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control114() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24652
        traceData(3) = 184
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlURLLabel() As Label
        Dim result As Label
        Dim fieldLabel As Label = New Label()
        URLLabel = fieldLabel
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "URLLabel"
        fieldLabel.Text = "URL"
        DirectCast(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = fieldLabel
        traceData(1) = Nothing
        traceData(2) = 24836
        traceData(3) = 89
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = fieldLabel
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control115() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 24925
        traceData(3) = 85
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlURL1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        URL1 = div
        div.ID = "URL1"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 25010
        traceData(3) = 36
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control116() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25046
        traceData(3) = 85
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlURLImage() As WebControls.Image
        Dim result As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        URLImage = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "URLImage"
        image.ImageUrl = "~/images/compare_same.png"
        image.ImageAlign = ImageAlign.TextTop
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 25131
        traceData(3) = 100
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control117() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25231
        traceData(3) = 85
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlURL2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        URL2 = div
        div.ID = "URL2"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 25316
        traceData(3) = 36
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control118() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25352
        traceData(3) = 72
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlURLDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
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
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 24620
        traceData(3) = 810
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control119() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25430
        traceData(3) = 16
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control120() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25483
        traceData(3) = 184
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordLabel() As Label
        Dim result As Label
        Dim fieldLabel As Label = New Label()
        PasswordLabel = fieldLabel
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "PasswordLabel"
        fieldLabel.Text = "Password"
        DirectCast(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = fieldLabel
        traceData(1) = Nothing
        traceData(2) = 25667
        traceData(3) = 99
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = fieldLabel
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control121() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25766
        traceData(3) = 85
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPassword1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Password1 = div
        div.ID = "Password1"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 25851
        traceData(3) = 41
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control122() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 25892
        traceData(3) = 85
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordImage() As WebControls.Image
        Dim result As WebControls.Image
        Dim image As WebControls.Image = New WebControls.Image()
        PasswordImage = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "PasswordImage"
        image.ImageUrl = "~/images/compare_same.png"
        image.ImageAlign = ImageAlign.TextTop
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = image
        traceData(1) = Nothing
        traceData(2) = 25977
        traceData(3) = 105
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control123() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26082
        traceData(3) = 85
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPassword2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Password2 = div
        div.ID = "Password2"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 26167
        traceData(3) = 41
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control124() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26208
        traceData(3) = 72
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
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
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 25446
        traceData(3) = 840
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control125() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            " & vbCrLf & "            ")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26286
        traceData(3) = 28
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control126() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26353
        traceData(3) = 184
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlExpiryDateLabel() As Label
        Dim result As Label
        Dim fieldLabel As Label = New Label()
        ExpiryDateLabel = fieldLabel
        fieldLabel.ApplyStyleSheetSkin(Me)
        fieldLabel.ID = "ExpiryDateLabel"
        fieldLabel.Text = "Expiry Date"
        DirectCast(fieldLabel, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = fieldLabel
        traceData(1) = Nothing
        traceData(2) = 26537
        traceData(3) = 104
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = fieldLabel
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control127() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">")
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 26641
        traceData(3) = 85
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlExpiryDate1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        ExpiryDate1 = div
        div.ID = "ExpiryDate1"
        Dim owner As passwords_shared_viewhistory_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 26726
        traceData(3) = 43
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

End Class
End Namespace
