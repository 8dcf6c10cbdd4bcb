<%@ Page Language="C#" AutoEventWireup="false" Inherits="admin_systemsettings_featurepermissions" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title></title>
    <asp:Literal ID="litHead" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
        <div class="mainPanel">
            Menu Access - Permissions of <strong><asp:Label ID="FeatureName" runat="server" /></strong><br /><br />
            <asp:RadioButtonList ID="AccessOption" runat="server" RepeatDirection="Horizontal">
                <asp:ListItem Text="All Users" Value="All Users" />
                <asp:ListItem Text="Selected Users and Security Groups" Value="Selected" />
            </asp:RadioButtonList>
            <asp:CheckBoxList ID="UsersAndGroups" runat="server" />
            <br />
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink2" Text="Save" />&nbsp;|&nbsp;<asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink2" CausesValidation="false" Text="Cancel" />
        </div>
    </form>
</body>
</html>
