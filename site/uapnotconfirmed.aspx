<%@ Page Language="C#" AutoEventWireup="false" Inherits="uapnotconfirmed" EnableViewState="true" ViewStateEncryptionMode="Always" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    
    <link href="~/images/favicon.ico" type="image/x-icon" rel="shortcut icon" />
    <link href="~/App_Themes/stylesheet-7721.css" type="text/css" rel="stylesheet" />

    <title></title>

    <asp:Literal runat="Server" ID="litHead" />
    
    <style type="text/css">
        html, body, form 
        {
          height:100%;
          margin:0;
          padding:0;
          overflow:hidden;
        }
        
        #wrapper {
            width: 100%;
            height: 100%;
            margin: auto;
            position: relative;
        }

        #header {
            height: 72px !important;
        }

        #headerTable {
            height: 36px !important; /* 36 pixels less than #header  */
        }

        #content {
            position:absolute;
            top: 74px !important;
            bottom: 40px !important;
            width:100%;
            overflow: none;
        }

        #footer {
            height: 40px !important;
            width:100%;
            position:absolute;
            bottom:0;
            color: #fff;
        }      
    </style>
</head>

<body class="PageBackground">
 
    <form id="form1" runat="server" >
    
<%--    This line is required for Ajax to work --%>
    <telerik:RadScriptManager ID="RadScriptManager1" EnablePartialRendering="true" AsyncPostBackTimeout="3600" runat="server" />

    <div style="height: 100%;" class="PageBackground">
        <div id="wrapper">
            <!-- Header -->
            <div id="header" class="BaseColor">
                <table style="width: 100%; border-style: none;">
                    <tr>
                        <td style="padding-top: 3px; vertical-align: top;">
                            <a href="/" title="Passwordstate Home Page">
                                <img src="/images/logos/passwordstate_logo.png" id="PasswordstateLogo" runat="server" alt="Passwordstate Home Page" style="float: left; border-style: none; margin-left: -3px; padding-right: 10px;" />
                            </a>
                        </td>
                    </tr>
                </table>
                <div style="height: 35px; background-color: #f0f1f4; padding-top: 7px;">
                    <div id="NavTitle" class="panelTitle" style="float: left; width: 270px; margin-left: 7px;">User Acceptance Policy Not Confirmed</div>
                </div>
            </div>

            <!-- Content -->
            <div id="content">
                 <div id="pageContainer" class="pageContainer" style="height: 100%">
                    <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/black-error-16.png" SkinID="Icon" ImageAlign="Baseline" />&nbsp;User Acceptance Policy Not Confirmed</div> 
                    <div class="line" style="width: 350px; padding-bottom: 10px;"></div>
                    To use Passwordstate, you must read and accept the 'User Acceptance Policy' set by your Security Administrator(s). 
                    <br /><br />
                    To log back into Passwordstate and view the 'User Acceptance Policy' again, please use the button below.<br /><br /><br />
                    <asp:LinkButton runat="server" ID="ContinueButton" SkinID="Link2" CssClass="stLink2" CausesValidation="false" OnClientClick="document.location.href = '/';return false;">Passwordstate Login</asp:LinkButton>
                </div>
            </div>
        </div>
    </div>
    </form>            
</body>
</html>
