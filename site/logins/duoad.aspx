<%@ Page Language="C#" AutoEventWireup="false" Inherits="logins_duoad" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title></title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script type="text/javascript">
            function SendPushButton2_Click() { __doPostBack('SendPushButton2', ''); }
        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
        <asp:Timer ID="Timer1" runat="server" Interval="1000" Enabled="false" />
        <asp:Timer ID="Timer2" runat="server" Interval="3000" Enabled="false" />
        <img id="Logo" runat="server" src="/images/logos/passwordstate_logo.png" alt="" />
        <asp:Label ID="DialogTitleLabel" runat="server" />
        <p><asp:Label ID="LoginLabel" runat="server" /></p>
        <div id="ShowDomains" runat="server">User ID: <telerik:RadSearchBox ID="UserID" runat="server" /></div>
        <div id="HideDomains" runat="server">User ID: <asp:TextBox ID="UserID2" runat="server" /></div>
        <div>Password: <asp:TextBox ID="Password" runat="server" TextMode="Password" /></div>
        <div>Duo Username: <asp:TextBox ID="Username" runat="server" /></div>
        <div>Device Name: <asp:TextBox ID="DeviceName" runat="server" /></div>
        <asp:LinkButton ID="SendPushButton" runat="server" CssClass="stLink2" Text="Send Push" />
        <asp:LinkButton ID="SendPushButton2" runat="server" Style="display: none;" />
        <div><asp:Label ID="StatusLabel" runat="server" ForeColor="#777777" Text="Status: Awaiting Login" /></div>
        <asp:TextBox ID="txid" runat="server" Style="display: none;" />
    </form>
</body>
</html>
