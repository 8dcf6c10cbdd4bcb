<%@ Page Language="C#" AutoEventWireup="false" Inherits="setup_registrationdetails" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Registration Details</title>
    <asp:Literal ID="litHead" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
            <div class="title"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/black-licensing-16.png" />&nbsp;Registration Details</div>
            <div id="FIPSModeAlert" runat="server" visible="false">
                <asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-info-16.png" />
                This server runs in FIPS mode: setup continues with the trial registration details below.
            </div>
            <table>
                <tr><td><asp:Label ID="Label2" runat="server" Text="Registration Name" /></td><td><asp:TextBox ID="RegistrationName" runat="server" MaxLength="100" /></td></tr>
                <tr><td><asp:Label ID="Label1" runat="server" Text="Number of Licenses" /></td><td><asp:TextBox ID="NoLicenses" runat="server" MaxLength="10" /></td></tr>
                <tr><td><asp:Label ID="Label3" runat="server" Text="Registration Key" /></td><td><asp:TextBox ID="RegistrationKey" runat="server" MaxLength="200" /></td></tr>
            </table>
            <asp:Image ID="Image5" runat="server" ImageUrl="~/images/black-info-16.png" />
            <asp:Label ID="Label5" runat="server" Text="The Registration Key is issued for the Registration Name and Number of Licenses." />
            <div style="text-align: right;"><asp:LinkButton ID="NextButton" runat="server" CssClass="stLink2" Text="Next" /></div>
        </telerik:RadAjaxPanel>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="RegistrationName" Display="None" ErrorMessage="Registration Name is a required field" />
        <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="RegistrationKey" Display="None" ErrorMessage="Registration Key is a required field" />
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="true" ShowSummary="false" />
    </form>
</body>
</html>
