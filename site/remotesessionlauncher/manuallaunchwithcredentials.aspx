<%@ Page Language="C#" AutoEventWireup="false" Inherits="remotesessionlauncher_manuallaunchwithcredentials" ViewStateEncryptionMode="Always" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title></title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script type="text/javascript">
            function openConnection(connection, width, height, top, left) { window.open(connection, '', 'width=' + width + ',height=' + height + ',top=' + top + ',left=' + left); }
            function GetRadWindow() { return window.radWindow || (window.frameElement && window.frameElement.radWindow); }
            function Close_Window() { GetRadWindow().close(); }
        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
            <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-internet-16.png" />&nbsp;Remote Session Launcher</div>
            <p><asp:Label ID="DescriptionLabel" runat="server" /></p>
            <div id="ManualCredentials" runat="server">
                <div><asp:Label ID="Label4" runat="server" Text="Host Name:" /> <telerik:RadSearchBox ID="RadSearchBox1" runat="server" /></div>
                <div><asp:Label ID="Label6" runat="server" Text="Connection Type:" />
                    <asp:RadioButtonList ID="RemoteConnectionType" runat="server" AutoPostBack="true" RepeatDirection="Horizontal">
                        <asp:ListItem Value="RDP" Selected="True">RDP</asp:ListItem>
                        <asp:ListItem Value="SSH">SSH</asp:ListItem>
                        <asp:ListItem Value="Telnet">Telnet</asp:ListItem>
                        <asp:ListItem Value="VNC">VNC</asp:ListItem>
                    </asp:RadioButtonList></div>
                <div><asp:Label ID="Label7" runat="server" Text="Port:" /> <asp:TextBox ID="RemoteConnectionPortNumber" runat="server" Text="3389" /></div>
                <div><asp:Label ID="Label1" runat="server" Text="Parameters:" /> <asp:TextBox ID="RemoteConnectionParameters" runat="server" /></div>
                <div id="ProvideAccessReason" runat="server"><asp:Label ID="Label2" runat="server" Text="Reason:" /> <asp:TextBox ID="Reason" runat="server" /></div>
            </div>
            <asp:LinkButton ID="LaunchButton" runat="server" CssClass="stLink2" Text="Launch" />
            <asp:LinkButton ID="CloseButton" runat="server" CssClass="stLink2" Text="Close" />
        </telerik:RadAjaxPanel>
        <asp:TextBox ID="RemoteSessionAPIKey" runat="server" Style="display: none;" />
        <div id="PopUpMessage" runat="server" class="popupmessage"></div>
        <asp:TextBox ID="HostID" runat="server" Style="display: none;" />
        <asp:TextBox ID="HostName" runat="server" Style="display: none;" />
        <asp:LinkButton ID="QueryHostButton" runat="server" Style="display: none;" />
    </form>
</body>
</html>
