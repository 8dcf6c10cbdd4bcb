<%@ Page Language="C#" AutoEventWireup="false" Inherits="passwords_shared_accessrequest" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Request Access</title>
    <asp:Literal ID="litHead" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
        <div id="RequestDiv" runat="server" class="mainPanel">
            <asp:Label ID="RequestLabel" runat="server" /><br /><br />
            Reason for the request:<br />
            <asp:TextBox ID="Reason" runat="server" TextMode="MultiLine" Rows="5" Width="500px" />
            <asp:RequiredFieldValidator ID="ReasonValidator" runat="server" ControlToValidate="Reason" ErrorMessage="Please give a reason for the request" /><br />
            <asp:LinkButton ID="SubmitButton" runat="server" CssClass="stLink2" Text="Submit Request" />
        </div>
        <div id="SentDiv" runat="server" visible="false" class="mainPanel">
            Your request has been sent to the Administrators of the Password List.
        </div>
    </form>
</body>
</html>
