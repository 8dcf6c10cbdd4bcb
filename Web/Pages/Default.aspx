<%@ Page Title="Home" Language="VB" AutoEventWireup="false" CodeFile="Default.aspx.vb" Inherits="_default" Async="true" EnableEventValidation="false" %>


<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
    <head runat="server">
    <link rel="shortcut icon" type="image/x-icon" href="~/images/favicon.ico" />        

    <link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet-7721.css" />    
    <link rel="stylesheet" type="text/css" href="~/App_Themes/Menu.MetroTouch.css" />
        <script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
        <script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
        <script type="text/javascript" src="/App_JScript/clipboard.min.js"></script> 
        <title></title>
    <asp:Literal ID="litHead" runat="server"></asp:Literal>
    <telerik:RadCodeBlock ID="TrackCodeUsage1" runat="server"></telerik:RadCodeBlock>
        <telerik:RadCodeBlock ID="RadCodeBlock3" runat="server">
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

            #content {
            position:absolute;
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
            
            div.TelerikModalOverlay
            {
            background: black;
            background-color: Black !important;
            filter: alpha(opacity=40) !important;/*for IE 5.5+*/ 
            opacity: .4 !important;/*for FF 2x, Opera 9x*/ 
            -moz-opacity: .4 !important;/*for FF 1x*/  
            }
    
            .hiddenClipboardButton 
            {
            float: right; 
            text-decoration: none;
            filter: alpha(opacity=0) !important; 
            opacity: 0 !important; 
            -moz-opacity: 0 !important;
            }
    
            .visibleClipboardButton 
            {
            float: right; 
            text-decoration: none;
            filter: alpha(opacity=1) !important; 
            opacity: 1 !important; 
            -moz-opacity: 1 !important;
            }

            .ClearClipboardButton:hover {
              color: #000000 !important;
              text-decoration: none;
              }

            /* Remove white borders for RadWindow Metro theme, and reposition left icon*/
            .RadWindow_Metro table .rwTopLeft, 
            .RadWindow_Metro table .rwTopRight,  
            .RadWindow_Metro table .rwFooterLeft,  
            .RadWindow_Metro table .rwFooterRight,  
            .RadWindow_Metro table .rwFooterCenter,  
            .RadWindow_Metro table .rwBodyLeft,  
            .RadWindow_Metro table .rwBodyRight
            {    
                display: none !important;   
            }
            .RadWindow_Metro .rwIcon
            {
                padding-left: 15px;
            }


            /* -------------------------------------------------------------------------------------------------------------- */
            /* These changes are required for the new Vertical Menu*/
            /* -------------------------------------------------------------------------------------------------------------- */
            .vPopOutMenuItem {
                padding: 5px 10px 5px 10px;
                color: #ffffff;
                font-size: 14px;
            }
            
            .vPopOutMenuItem_Disabled
            {
                padding: 5px 10px 5px 10px;
	            color: #AAAAAA;
                font-family: "Segoe UI",Tahoma,arial,sans-serif; 
                font-size: 14px;
            }

            .vPopOutMenuItem:hover {
                background: #e8e8e8;
                color: #353535 !important;
            }
                                  
            .vMenuTopItem {
                padding: 5px 10px 5px 10px;
                background-color: #686e70 !important; /* Dark Grey*/
                color: #ffffff !important; 
            }

            .vMenuTopItem:hover a.RadMenu_Link {
                color: #ffffff !important;
            }
                  
            .vDropDownMenuItem {
                padding: 5px 10px 5px 35px;
                color: #353535;
            }

             .vDropDownMenuItem:hover {
                background-color: #686e70 !important; /* Dark Grey*/
                color: White;
                cursor: pointer;
                width: 100%;
            }

           #RadMenu2 .rmGroup .rmText, #RadMenu3 .rmGroup .rmText, #RadMenu4 .rmGroup .rmText, #RadMenu5 .rmGroup .rmText, #RadMenu6 .rmGroup .rmText, #RadMenu7 .rmGroup .rmText, #RadMenu8 .rmGroup .rmText {
                padding: 0 !important;
                margin: 0 !important;
            }
        </style>
        </telerik:RadCodeBlock>


    </head>
    <form id="form1" runat="server" >
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"></telerik:RadCodeBlock>
