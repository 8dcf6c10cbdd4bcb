<%@ Page Language="C#" AutoEventWireup="false" Inherits="error_404" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Page Not Found</title>
    <asp:Literal ID="litHead" runat="server" />
    <script type="text/javascript">
        function RedirectURL(url) { window.top.location.href = url; }
    </script>
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <img id="PasswordstateLogo" runat="server" src="~/images/logos/logo.png" alt="" />
        <div id="PageNotFoundDiv" runat="server">
            <asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-error-16.png" />
            The page you requested could not be found.
        </div>
        <div id="PermalinkDiv" runat="server" visible="false">
            <asp:Image ID="Image1" runat="server" ImageUrl="~/images/black-info-16.png" />
            Opening the permalink...
            <asp:Image ID="Image3" runat="server" ImageUrl="~/images/loading.gif" />
        </div>
    </form>
</body>
</html>
