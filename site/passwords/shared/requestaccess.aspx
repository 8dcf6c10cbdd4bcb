<%@ Page Language="C#" AutoEventWireup="false" Inherits="passwords_shared_requestaccess" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Request Access to Password Lists</title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
        function openRequestScreen() { window.location.href = '/passwords/shared/accessrequest.aspx'; }
        function displayPopupMessage(message) {
            var div = document.getElementById('<%= PopUpMessage.ClientID %>');
            div.innerHTML = message;
            setTimeout(function () { div.innerHTML = ''; }, 2500);
        }
    </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
            <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-password-lists-16.png" /> Request Access to Password Lists</div>
            <p>Below are the shared Password Lists. Request access to a whole list from its menu, or browse a list you have no access to for single passwords.</p>
            <telerik:RadGrid ID="RadGrid1" runat="server" AutoGenerateColumns="false" AllowPaging="true" PageSize="20" AllowSorting="true" AllowFilteringByColumn="true">
                <MasterTableView DataKeyNames="PasswordListID,PasswordList,Description,Permissions,PropagatePermissions,AccessExpiresAt">
                    <Columns>
                        <telerik:GridTemplateColumn UniqueName="Actions" AllowFiltering="false">
                            <ItemTemplate>
                                <telerik:RadMenu ID="RadMenu1" runat="server" OnItemClick="RadMenu1_ItemClick">
                                    <Items>
                                        <telerik:RadMenuItem Text="Request 'View' Access" />
                                        <telerik:RadMenuItem Text="Request 'Modify' Access" />
                                        <telerik:RadMenuItem Text="Request 'Admin' Access" />
                                    </Items>
                                </telerik:RadMenu>
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                        <telerik:GridTemplateColumn UniqueName="PasswordList" HeaderText="Password List" DataField="PasswordList" SortExpression="PasswordList">
                            <ItemTemplate>
                                <asp:LinkButton ID="LinkButton1" runat="server" CommandName="ViewPasswords" Text='<%# Eval("PasswordList") %>'
                                    CommandArgument='<%# Eval("PasswordListID") + "\u00bf" + Eval("PasswordList") + "\u00bf" + Eval("PasswordStrengthPolicyID") %>' />
                                <asp:Label ID="PasswordList_Label" runat="server" Text='<%# Eval("PasswordList") %>' />
                                <asp:Image ID="PermissionsImage" runat="server" Visible="false" ImageUrl="~/images/inherit-permissions-16.png" ToolTip="Permissions are inherited from a top level Folder" />
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                        <telerik:GridTemplateColumn UniqueName="TreePath" HeaderText="Tree Path" DataField="TreePath" SortExpression="TreePath">
                            <ItemTemplate><%# passwords_shared_requestaccess.ReturnTreePath(Eval("PasswordList").ToString(), Eval("TreePath").ToString()) %></ItemTemplate>
                        </telerik:GridTemplateColumn>
                        <telerik:GridBoundColumn UniqueName="Description" HeaderText="Description" DataField="Description" />
                        <telerik:GridBoundColumn UniqueName="Permissions" HeaderText="Your Access" DataField="Permissions" />
                        <telerik:GridTemplateColumn UniqueName="AccessExpiresAt" HeaderText="Expires" AllowFiltering="false">
                            <ItemTemplate>
                                <asp:Image ID="ExpiresAtImage" runat="server" ImageUrl="~/images/clock-16.png" Visible='<%# Eval("AccessExpiresAt").ToString() != "" %>' />
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                    </Columns>
                </MasterTableView>
            </telerik:RadGrid>
            <div id="GridActions" runat="server">
                <telerik:RadComboBox ID="GridActionsComboBox" runat="server" AutoPostBack="true">
                    <Items>
                        <telerik:RadComboBoxItem Text="Grid Layout Actions..." Value="Grid Layout Actions..." />
                        <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" />
                        <telerik:RadComboBoxItem Text="Show All Records (no paging)" Value="0" />
                        <telerik:RadComboBoxItem Text="10 Records per Page" Value="10" />
                        <telerik:RadComboBoxItem Text="20 Records per Page" Value="20" />
                        <telerik:RadComboBoxItem Text="50 Records per Page" Value="50" />
                    </Items>
                </telerik:RadComboBox>
            </div>
        </telerik:RadAjaxPanel>
        <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </form>
</body>
</html>
