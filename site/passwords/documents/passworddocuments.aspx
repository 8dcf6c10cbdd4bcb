<%@ Page Language="C#" AutoEventWireup="false" Inherits="passwords_documents_passworddocuments" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Password Documents</title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script type="text/javascript">
            function displayPopupMessage(message) {
                var p = document.getElementById('PopUpMessage');
                p.innerHTML = message; p.style.display = 'block';
                setTimeout(function () { p.style.display = 'none'; }, 3000);
            }
            var passwordPath = '<%= HttpUtility.JavaScriptStringEncode(Convert.ToString(Session["Title"])) %>';
            function openDocument(documentID) {
                document.getElementById('hiddenDocumentProperties').value = documentID + '\u00bf' + passwordPath;
                document.getElementById('OpenDocumentButton').click();
            }
        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadFilter ID="RadFilter1" runat="server" FilterContainerID="RadGrid1" Visible="false" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
            <div id="PopUpMessage" runat="server" style="display: none"></div>
            <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
                <h2>Documents for the Password record '<%= Server.HtmlEncode(Convert.ToString(Session["Title"])) %>'</h2>
            </telerik:RadCodeBlock>
            <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="true" AllowSorting="true" AllowFilteringByColumn="true" AutoGenerateColumns="false" PageSize="10">
                <MasterTableView DataKeyNames="PasswordID,DocumentName,DocumentID">
                    <Columns>
                        <telerik:GridTemplateColumn UniqueName="ActionsColumn" AllowFiltering="false">
                            <ItemTemplate>
                                <telerik:RadMenu ID="RadMenu1" runat="server" OnItemClick="RadMenu1_ItemClick">
                                    <Items>
                                        <telerik:RadMenuItem Text="Edit Properties" />
                                        <telerik:RadMenuItem Text="Delete" />
                                    </Items>
                                </telerik:RadMenu>
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                        <telerik:GridTemplateColumn UniqueName="DocumentName" DataField="DocumentName" SortExpression="DocumentName" HeaderText="Document Name">
                            <ItemTemplate>
                                <a href="#" class="stLink2" onclick="openDocument('<%# Eval("DocumentID") %>'); return false;"><%# Server.HtmlEncode(Convert.ToString(Eval("DocumentName"))) %></a>
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                        <telerik:GridBoundColumn UniqueName="Modified" DataField="Modified" SortExpression="Modified" HeaderText="Modified" />
                        <telerik:GridBoundColumn UniqueName="DocumentID" DataField="DocumentID" SortExpression="DocumentID" HeaderText="Document ID" />
                    </Columns>
                </MasterTableView>
            </telerik:RadGrid>
            <div id="ActionsToolbar" runat="server">
                <asp:LinkButton ID="ReturnPasswordsButton" runat="server" CssClass="stLink2" Text="Return to Passwords" />
                <span id="ModifyActions" runat="server">
                    <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink2" Text="Add Document" OnClientClick="top.openMyRadWindow('/passwords/documents/adddocument.aspx', 600, 410); return false;" />
                </span>
                <asp:LinkButton ID="ToggleIDsButton" runat="server" CssClass="stLink2" Text="Toggle IDs" />
                <span id="GridActions" runat="server">
                    <telerik:RadComboBox ID="GridActionsComboBox" runat="server" AutoPostBack="true">
                        <telerik:RadComboBoxItem Text="Grid Layout Actions..." Value="Grid Layout Actions..." />
                        <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" />
                        <telerik:RadComboBoxItem Text="Page Size 10" Value="10" />
                        <telerik:RadComboBoxItem Text="Page Size 20" Value="20" />
                        <telerik:RadComboBoxItem Text="Page Size 50" Value="50" />
                        <telerik:RadComboBoxItem Text="Show All Records" Value="0" />
                    </telerik:RadComboBox>
                </span>
            </div>
            <input type="hidden" id="hiddenDocumentProperties" runat="server" />
            <a id="OpenDocumentButton" runat="server" style="display: none"></a>
        </telerik:RadAjaxPanel>
    </form>
</body>
</html>
