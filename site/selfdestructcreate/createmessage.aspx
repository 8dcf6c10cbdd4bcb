<%@ Page Language="C#" AutoEventWireup="false" Inherits="selfdestructcreate_createmessage" ValidateRequest="false" ViewStateEncryptionMode="Always" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title></title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script type="text/javascript">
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
            <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-self-destruct-16.png" />&nbsp;Create Self Destruct Message</div>
            <div id="ReasonDiv" runat="server" visible="false">Reason: <asp:TextBox ID="Reason" runat="server" /></div>
            <telerik:RadEditor ID="RadEditor1" runat="server" />
            <div>Expires In:
                <telerik:RadComboBox ID="ExpiresAt" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="1 Hour" Value="60" />
                        <telerik:RadComboBoxItem Text="1 Day" Value="1440" />
                        <telerik:RadComboBoxItem Text="7 Days" Value="10080" />
                    </Items>
                </telerik:RadComboBox>
                Views:
                <telerik:RadComboBox ID="NoViews" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="1" Value="1" />
                        <telerik:RadComboBoxItem Text="3" Value="3" />
                        <telerik:RadComboBoxItem Text="5" Value="5" />
                    </Items>
                </telerik:RadComboBox></div>
            <asp:LinkButton ID="CreateButton" runat="server" CssClass="stLink2" Text="Create" />
            <asp:LinkButton ID="CloseButton" runat="server" CssClass="stLink2" Text="Close" />
        </telerik:RadAjaxPanel>
        <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </form>
</body>
</html>
