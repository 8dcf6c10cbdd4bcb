<%@ Page Language="C#" AutoEventWireup="false" Inherits="help_tips_tip2" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Tip 2</title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
            <asp:Image ID="Image1" runat="server" ImageUrl="~/help/tips/images/tip2.png" />
            <div id="HMenu" runat="server">Tip 2: the navigation menu runs across the top of the page; hover over a menu to see its items.</div>
            <div id="VMenu" runat="server">Tip 2: the navigation menu runs down the left of the page; click a menu to see its items.</div>
            <asp:LinkButton ID="PreviousButton" runat="server" CssClass="stLink2" Text="Previous" PostBackUrl="~/help/tips/tip1.aspx" />
            <asp:LinkButton ID="NextButton" runat="server" CssClass="stLink2" Text="Next" PostBackUrl="~/help/tips/tip3.aspx" />
            <asp:LinkButton ID="CloseButton" runat="server" CssClass="stLink2" Text="Close" OnClientClick="window.close(); return false;" />
        </telerik:RadAjaxPanel>
    </form>
</body>
</html>
