<%@ Page Language="VB" AutoEventWireup="false" CodeFile="viewhistory.aspx.vb" Inherits="passwords_Shared_viewhistory" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server"><link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.12.4.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8692.min.js"></script>
    <title></title><asp:Literal ID="litHead" runat="server" />
<style type="text/css">
html,body,form 
{ 
    /* We need to change the autoflow here compare to stylesheet-7000.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. 
        To ensure the image scrolls we need 'position: absolute' on the wrapping table */
	overflow: auto; 
	padding: 0;
    margin: 0;
    height: 100%; 
} 

.fieldColumn 
{
    float: left; 
    width: 140px; 
    text-align: right;
    padding-right: 10px;
}

.recordColumn 
{
    float: left; 
    width: 300px; 
    padding-left: 3px;
    padding-right: 3px;
    background-color: #f5f6f7;
    border-left: 1px solid #e5e5e5;
    border-right: 1px solid #e5e5e5;
}
.spacerColumn 
{
    float: left; 
    width: 20px;
    padding-left: 5px;
}
</style>
    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
<script type="text/javascript">

    function pageLoad() {

        //When the page loads, we need to ensure both comparison fields are of the same height, otherwise there will be a white background displayed for the shortest field
        //For this code to work, each of the asp:label's must have their height property set

        var ChangedByHeight = $('#ChangedByDiv').height() + 7;
        var TitleHeight = $('#TitleDiv').height() + 7;
        var UserNameHeight = $('#UserNameDiv').height() + 7;
        var DescriptionHeight = $('#DescriptionDiv').height() + 7;
        var GenericField1Height = $('#GenericField1Div').height() + 7;
        var GenericField2Height = $('#GenericField2Div').height() + 7;
        var GenericField3Height = $('#GenericField3Div').height() + 7;
        var GenericField4Height = $('#GenericField4Div').height() + 7;
        var GenericField5Height = $('#GenericField5Div').height() + 7;
        var GenericField6Height = $('#GenericField6Div').height() + 7;
        var GenericField7Height = $('#GenericField7Div').height() + 7;
        var GenericField8Height = $('#GenericField8Div').height() + 7;
        var GenericField9Height = $('#GenericField9Div').height() + 7;
        var GenericField10Height = $('#GenericField10Div').height() + 7;
        var AccountTypeHeight = $('#AccountTypeDiv').height() + 7;
        var URLHeight = $('#URLDiv').height() + 7;
        var PasswordHeight = $('#PasswordDiv').height() + 7;
        var ExpiryDateHeight = $('#ExpiryDateDiv').height() + 7;
        var NotesHeight = $('#NotesDiv').height() + 7;

        $('#ChangedBy1').height(ChangedByHeight);
        $('#ChangedBy2').height(ChangedByHeight);
        $('#Title1').height(TitleHeight);
        $('#Title2').height(TitleHeight);
        $('#UserName1').height(UserNameHeight);
        $('#UserName2').height(UserNameHeight);
        $('#Description1').height(DescriptionHeight);
        $('#Description2').height(DescriptionHeight);
        $('#GenericField1_1').height(GenericField1Height);
        $('#GenericField1_2').height(GenericField1Height);
        $('#GenericField2_1').height(GenericField2Height);
        $('#GenericField2_2').height(GenericField2Height);
        $('#GenericField3_1').height(GenericField3Height);
        $('#GenericField3_2').height(GenericField3Height);
        $('#GenericField4_1').height(GenericField4Height);
        $('#GenericField4_2').height(GenericField4Height);
        $('#GenericField5_1').height(GenericField5Height);
        $('#GenericField5_2').height(GenericField5Height);
        $('#GenericField6_1').height(GenericField6Height);
        $('#GenericField6_2').height(GenericField6Height);
        $('#GenericField7_1').height(GenericField7Height);
        $('#GenericField7_2').height(GenericField7Height);
        $('#GenericField8_1').height(GenericField8Height);
        $('#GenericField8_2').height(GenericField8Height);
        $('#GenericField9_1').height(GenericField9Height);
        $('#GenericField9_2').height(GenericField9Height);
        $('#GenericField10_1').height(GenericField10Height);
        $('#GenericField10_2').height(GenericField10Height);
        $('#AccountType1').height(AccountTypeHeight);
        $('#AccountType2').height(AccountTypeHeight);
        $('#URL1').height(URLHeight);
        $('#URL2').height(URLHeight);
        $('#Password1').height(PasswordHeight);
        $('#Password2').height(PasswordHeight);
        $('#ExpiryDate1').height(ExpiryDateHeight);
        $('#ExpiryDate2').height(ExpiryDateHeight);
        $('#Notes1').height(NotesHeight);
        $('#Notes2').height(NotesHeight);
        
        //Now that we have resized all the divs, we can resize the window
        ResizeWindow();

    }
        
    function getOffset(el) {
        var _x = 0;
        var _y = 0;
        while (el && !isNaN(el.offsetLeft) && !isNaN(el.offsetTop)) {
            _x += el.offsetLeft - el.scrollLeft;
            _y += el.offsetTop - el.scrollTop;
            el = el.offsetParent;
        }
        return { top: _y, left: _x };
    }

    function ResizeWindow() {
        //Get the Rad Window
        var oWindow = GetRadWindow();
        var BrowserHeight = $(window.top).height();
            var x = getOffset(document.getElementById('bottomPositionDiv')).top;
            var height = x + 100;

            if (height > BrowserHeight) {
                //Since the RadWindow is higher than the browser window, we need to allow overflow to occur
                changecss('html', 'overflow', 'auto')
                changecss('body', 'overflow', 'auto')
                changecss('form', 'overflow', 'auto')
                oWindow.set_height(BrowserHeight - 20);
            }
            else {
                var x = getOffset(document.getElementById('bottomPositionDiv')).top;
                oWindow.set_height(x + 150);
            }

            oWindow.set_width(880);
            oWindow.center();
    }
        
    //This code is used to provide a reference to the radwindow "wrapper"
    function GetRadWindow() {
        var oWindow = null;
        if (window.radWindow) oWindow = window.radWindow;
        else if (window.frameElement.radWindow) oWindow = window.frameElement.radWindow;
        return oWindow;
    }

    function Close_Window() {
        var oWindow = GetRadWindow();
        oWindow.close("Confirmed");
    }
	
	</script>
	</telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
    </telerik:RadAjaxManager>

    <table id="layoutTable" cellpadding="0" cellspacing="0" border="0" style="position: absolute; width: 860px;">
    <tr>
    <td valign="top">

    <div id="outerPageContainer" class="outerPageContainer" style="overflow: auto !important;">
        
        <div id="innerPageContainer" class="innerPageContainer">
     <div id="paddingContainer" class="paddingContainer">
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-history-16.png" ImageAlign="Baseline" />&nbsp;&nbsp;Compare Password History</div> 
    <div class="line" style="width: 250px;"></div>  
        <br />
        <div style="display: inline;">
            Please use the navigation buttons below to cycle through the history records. All changes are highlighted in <div style="display: inline; font-weight: bold; color: White; background-color: #353535;">Dark Grey</div>.
        </div>
         <br /><br />
        <div id="wrapper" style="width: 100%; height: 100%; text-align: left; overflow: hidden;">

            
            <div id="HeaderDiv" runat="server" style="height: 20px;">
                <div style="float: left; width: 165px; height: 20px;"></div>
                <div style="float: left; width: 275px; height: 20px;"><asp:Label ID="DateChanged1" runat="server" Text="" style="color: #494949; font-weight: bold;"></asp:Label></div>
                <div class="spacerColumn" style="width: 25px;">&nbsp;</div>
                <div style="float: left; width: 275px; height: 20px; padding-left: 25px;"><asp:Label ID="DateChanged2" runat="server" Text="" style="color: #494949; font-weight: bold;"></asp:Label></div>
            </div>

            
                <table cellpadding="0" cellspacing ="0" style="border: 0px;">
                    <tr>
                        <td style="vertical-align: top;" class="fieldColumn">&nbsp;</td>
                        <td style="vertical-align: top;" class="recordColumn"><div style="margin-left: -4px; width: 306px; height: 5px; border-top: 1px solid #e5e5e5; border-left: 1px solid #e5e5e5; border-right: 1px solid #e5e5e5; background-color: #f5f6f7;"></div></td>
                        <td style="vertical-align: top;" class="spacerColumn"><div style="width: 20px; padding-left: 5px;"><asp:Image ID="Image4" runat="server" Width="1" Height="1" ImageUrl="~/images/spacer.gif" ImageAlign="TextTop" /></div></td>
                        <td style="vertical-align: top;" class="recordColumn"><div style="margin-left: 1px; width: 307px; height: 5px; border-top: 1px solid #e5e5e5;"></div></td>
