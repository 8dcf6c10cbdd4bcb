<%@ Page Language="VB" AutoEventWireup="false" CodeFile="adsettings.aspx.vb" Inherits="setup_adsettings" ViewStateEncryptionMode="Always" ValidateRequest="false" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
   <title>Passwordstate</title><asp:Literal ID="litHead" runat="server" />

     <style type="text/css">
        .tdStyle
        {
        	height: 30px; 
        	vertical-align: middle;
        }
        
        .style1
        {
            width: 100%;
            vertical-align: top;
        }
        .style2
        {
            width: 190px;
            height: 25px;
            vertical-align: top;
        }
        .style3
        {
            width: 10px;
            vertical-align: top;
        }
        .style7
        {
            width: 10px;
            height: 25px;
            vertical-align: top;
        }
        .style10
        {
            width: 405px;
            vertical-align: top;
        }
        .style11
        {
            width: 396px;
            vertical-align: top;
        }
        .style12
        {
            width: 140px;
            height: 25px;
            vertical-align: top;
        }
        .style13
        {
            width: 177px;
            height: 25px;
            vertical-align: top;
        }
        .style14
        {
            width: 437px;
            vertical-align: top;
        }
        .style15
        {
            width: 26px;
            vertical-align: top;
        }
        .style17
        {
            width: 170px;
            height: 25px;
            vertical-align: top;
        }
        .style16
        {
            width: 170px;
            height: 25px;
            vertical-align: top;
        }
        .style18
        {
            width: 190px;
            height: 25px;
            vertical-align: top;
        }
        </style>
<script type="text/javascript">

    function pageLoad() {
        parent.goNav('Active Directory Settings');
    }

    //Display the loading animation gif as we begin to check if the AD password matches
    function ShowADCheckImage1() {
        var buttonImageSrc = document.getElementById('CheckPasswordButton1').src;
        if (buttonImageSrc.indexOf("checkpassword_issue.png") == -1)
            document.getElementById('CheckPasswordButton1').src = '/images/loading2.gif';
    }

    function ShowVerifyStatus1(message) {
        displayPopupMessage(message);

        //Reset the image back
        setTimeout(function () {
            var buttonImageSrc = document.getElementById('CheckPasswordButton1').src;

            if (buttonImageSrc.indexOf("checkpassword_issue.png") == -1)
                document.getElementById('CheckPasswordButton1').src = '/images/checkpassword.png';
        }, 4500);
    }

    //Display the loading animation gif as we begin to check if the AD password matches
    function ShowADCheckImage2() {
        var buttonImageSrc = document.getElementById('CheckPasswordButton2').src;
        if (buttonImageSrc.indexOf("checkpassword_issue.png") == -1)
            document.getElementById('CheckPasswordButton2').src = '/images/loading2.gif';
    }

    function ShowVerifyStatus2(message) {
        displayPopupMessage(message);

        //Reset the image back
        setTimeout(function () {
            var buttonImageSrc = document.getElementById('CheckPasswordButton2').src;

            if (buttonImageSrc.indexOf("checkpassword_issue.png") == -1)
                document.getElementById('CheckPasswordButton2').src = '/images/checkpassword.png';
        }, 4500);
    }

    function DisableNextButton() {
        if (Page_IsValid) {
            if (document.getElementById('NextButton').className != 'aspNetDisabled stLink2_Disabled') {
                document.getElementById('NextButton').className = 'aspNetDisabled stLink2_Disabled';
                document.getElementById('NextButton').innerHTML = "Please Wait...";
                window.location.href = document.getElementById('NextButton').href;
            }
        }
        else
            alert('Please check the Required Fields have been specified.');
    }
</script>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" AsyncPostBackTimeout="3600" runat="server"></telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="CheckPasswordButton1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="CheckPasswordButton1" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
            </telerik:AjaxSetting>
             <telerik:AjaxSetting AjaxControlID="CheckPasswordButton2">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="CheckPasswordButton2" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: auto;">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image1" runat="server" imageurl="~/images/black-active-directory-16.png" ImageAlign="Baseline" />&nbsp;Active Directory Settings</div> 
    <div class="line" style="width: 225px;"></div>  
        <!-- Beginning of Content Area -->
        
       Please confirm the Active Directory Settings below, and also specify Privileged Account Credentials to read AD Security Groups and Accounts. 
       <br /><br />

       <telerik:RadTabStrip ID="RadTabStrip1" Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1" runat="server" Skin="Metro" CausesValidation="False" Width="842px">
        <Tabs>
          <telerik:RadTab Text="Active Directory Settings">
          </telerik:RadTab>
        </Tabs>
        </telerik:RadTabStrip>
        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
        <telerik:RadMultiPage ID="RadMultiPage1" SelectedIndex="0" width="840px" runat="server" CssClass="multiPage">
        
        <!-- Beginning of Active Directory Tab -->
        <telerik:RadPageView ID="MiscellaneousPage" runat="server">
            <div style="padding: 10px;">
 
           
                <fieldset style="width: 790px; padding-left: 7px; padding-bottom: 10px;">
                    <legend>Active Directory Domain</legend>
                    Please confirm the Active Directory settings are correct for your domain.
                    <br /><br />
                    <table class="style1">
                        <tr>
                            <td class="style18">
                                AD Domain NetBIOS Name<span class="requiredField">*</span></td>
                            <td class="style3">
                                :</td>
                            <td>
                                <asp:TextBox ID="ADDomainNetBIOS" runat="server" MaxLength="100" Width="400px" />
                                <br />
                                e.g. cybenex 
                            </td>
                        </tr>
                        <tr>
                            <td class="style18">
                                AD Domain LDAP Query String<span class="requiredField">*</span></td>
                            <td class="style3">
                                :</td>
                            <td>
                                <asp:TextBox ID="ADDomainLDAP" runat="server" MaxLength="100" Width="400px" />
                                <br />
                                e.g. dc=cybenex,dc=com,dc=au 
                            </td>
                        </tr>
                    </table>                            
                </fieldset>
                <br />
                 <table cellspacing="0" cellpadding="0" style="border: none;">
                    <tr>
                    <td style="vertical-align: top;">
                             <fieldset style="width: 790px; padding-left: 7px; padding-bottom: 10px; margin-right: 10px;">
                             <legend>"Read" Privileged Account Credentials</legend>

                                Specify account with Read access to query Active Directory Users and Security Groups:
                                <br />
                                <table border="0" cellpadding="0" cellspacing="0" style="padding-top: 15px;">
                                    <tr>
                                        <td style="width: 90px; height: 25px; vertical-align: top;">UserName :&nbsp;<span class="requiredField">*</span>
                                        </td>
                                        <td style="width: 15px; height: 25px; vertical-align: top;"></td>
                                        <td style="height: 25px; vertical-align: top;">
                                            <asp:TextBox runat="server" ID="WindowsSyncUserID" MaxLength="50" Width="270px" />
                                            Domain\UserID
                                        </td>
                                    </tr>
                                    <tr>
                                        <td style="width: 90px; height: 25px; vertical-align: top;">Password :&nbsp;<span class="requiredField">*</span>
                                        </td>
                                        <td style="width: 15px; height: 25px; vertical-align: top;"></td>
                                        <td style="height: 25px; vertical-align: top;">
                                            <asp:TextBox runat="server" ID="WindowsSyncPassword" MaxLength="100" Width="270px" TextMode="Password" AutoCompleteType="Disabled" autocomplete="off" />
                                            <asp:ImageButton ID="CheckPasswordButton1" runat="server" ImageUrl="~/images/checkpassword.png" ToolTip="Check the password matches" TabIndex="101" CausesValidation="false" OnClientClick="ShowADCheckImage1();" ImageAlign="AbsMiddle" />
                                        </td>
                                    </tr>
                                </table>
                            </fieldset>
                    </td>
                </tr>
            </table>
             
            </div>
        </telerik:RadPageView>
        <!-- End of Active Directory Tab -->
        </telerik:RadMultiPage>
        <div style="width: 842px; text-align:right; padding-top: 10px;"><asp:linkbutton ID="NextButton" 
                runat="server" CssClass="stLink2" 
                OnClientClick="DisableNextButton(); return false;" >Next</asp:linkbutton></div>

        <!-- End of Content Area -->
        <br />

        <asp:RequiredFieldValidator ID="RequiredFieldValidator5" 
            runat="server" ControlToValidate="ADDomainNetBIOS" Display="None" 
            ErrorMessage="AD Domain NetBIOS Name is a required field">
        </asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator6" 
            runat="server" ControlToValidate="ADDomainLDAP" Display="None" 
            ErrorMessage="AD Domain LDAP Query String">
        </asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator8" 
            runat="server" ControlToValidate="WindowsSyncUserID" Display="None" 
            ErrorMessage="Active Directory Account UserName field is a required field">
        </asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator9" 
            runat="server" ControlToValidate="WindowsSyncPassword" Display="None" 
            ErrorMessage="Active Directory Account Password field is a required field">
        </asp:RequiredFieldValidator>
        <asp:ValidationSummary ID="ValidationSummary1" 
            runat="server" Height="67px" ShowMessageBox="True" ShowSummary="False" /> 
        </div>
        </div>
        </telerik:RadAjaxPanel>
        </div>

        <div id="PopUpMessage" class="popupmessage" runat="server"></div>
    </form>
</body>
</html>
