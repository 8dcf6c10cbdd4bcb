<%@ Page Language="VB" AutoEventWireup="false" CodeFile="default.aspx.vb" Inherits="passwords_shared_default" Title="Passwordstate - Shared Passwords by Others" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/Menu.Metro.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/DataViz/2013.2.1021/kendo.dataviz.min.css" rel="stylesheet" type="text/css" />
    <script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
    <script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <script type="text/javascript" src="/App_JScript/clipboard.min.js"></script>
    <script type="text/javascript" src="/App_JScript/DataViz/2013.2.1021/kendo.dataviz.min.js"></script>
    <title></title>
    <asp:Literal runat="server" ID="litHead"></asp:Literal>

    <telerik:RadCodeBlock runat="server">
        <%=Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>
    </telerik:RadCodeBlock>
<style type="text/css">
    
   #searchSubmit1{  
       margin-top: 2px;
       position: absolute;
	   margin-left: -21px !important;
   }  

   /* Following css is to center the empty chart message*/
    .custom-overlay {
        width: 100%;
        height: 100%;
        position: relative;
        top: -414px;
        left: 0;
        opacity: .2;
        filter: alpha(opacity=60); 
        font-size: 28px;
    }
    #message{
        text-align: center; margin:0px; margin-top: 165px;
   
    }

    /* Show the Raddock elements*/
    .rdDisabled .rdTop .rdLeft,
    .rdDisabled .rdTop .rdCenter,
    .rdDisabled .rdTop .rdRight
    {
        background: #2d3e50 !important;
    }

     /* Hide the Raddock elements*/
    .rdDisabled .rdMiddle .rdLeft,
    .rdDisabled .rdMiddle .rdRight,
    .rdDisabled .rdBottom .rdLeft,
    .rdDisabled .rdBottom .rdCenter,
    .rdDisabled .rdBottom .rdRight,
    .rdDisabled .rdTop .rdLeft,
    .rdDisabled .rdTop .rdCenter,
    .rdDisabled .rdTop .rdRight
    {
        background-image: none !important;
        background: transparent !important;
    }

    .rdContent,.raddock, .raddockzone, .rdSideBorders
    {
        overflow:visible !important;
    }

</style>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">      
        
     </telerik:RadCodeBlock>
</head>
<body>
</body>
</html>
