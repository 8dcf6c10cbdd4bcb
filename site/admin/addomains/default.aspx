<%@ Page Language="C#" AutoEventWireup="false" Inherits="admin_addomains_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title></title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
            <asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-ad-domains-16.png" />&nbsp;Active Directory Domains
            <div id="ADAuthentication" runat="server">The Active Directory domains that users and password records belong to.</div>
            <div id="FormsAuthentication" runat="server">The Active Directory domains that password records belong to (the site uses forms-based authentication).</div>
            <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="true" AutoGenerateColumns="false">
                <MasterTableView DataKeyNames="ADDomainID">
                    <Columns>
                        <telerik:GridTemplateColumn UniqueName="ADDomainNetBIOS" DataField="ADDomainNetBIOS" HeaderText="NetBIOS Name">
                            <ItemTemplate><asp:LinkButton ID="EditButton" runat="server" CommandName="EditADDomain" CommandArgument='<%# Eval("ADDomainID") %>' Text='<%# Eval("ADDomainNetBIOS") %>' /></ItemTemplate>
                        </telerik:GridTemplateColumn>
                        <telerik:GridBoundColumn UniqueName="ADDomainLDAP" DataField="ADDomainLDAP" HeaderText="LDAP Query String" />
                        <telerik:GridBoundColumn UniqueName="DefaultDomain" DataField="DefaultDomain" HeaderText="Default Domain" />
                        <telerik:GridTemplateColumn UniqueName="Actions" HeaderText="Actions">
                            <ItemTemplate>
                                <telerik:RadMenu ID="RadMenu1" runat="server" OnItemClick="RadMenu1_ItemClick" DataTextField="Text" DataValueField="Value"
                                    DataSource='<%# new[] { new { Text = "Toggle Default Status", Value = Eval("ADDomainID") + "¿" }, new { Text = "Delete", Value = Eval("ADDomainID") + "¿" } } %>' />
                            </ItemTemplate>
                        </telerik:GridTemplateColumn>
                    </Columns>
                </MasterTableView>
            </telerik:RadGrid>
            <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="false" Text="Add" />
            <div id="GridActions" runat="server">
                <telerik:RadComboBox ID="GridActionsComboBox" runat="server" AutoPostBack="true">
                    <Items>
                        <telerik:RadComboBoxItem Text="Grid Layout Actions..." Value="Grid Layout Actions..." />
                        <telerik:RadComboBoxItem Text="10 Rows per Page" Value="10" />
                        <telerik:RadComboBoxItem Text="20 Rows per Page" Value="20" />
                        <telerik:RadComboBoxItem Text="50 Rows per Page" Value="50" />
                        <telerik:RadComboBoxItem Text="Show All Rows" Value="0" />
                        <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" />
                    </Items>
                </telerik:RadComboBox>
            </div>
        </telerik:RadAjaxPanel>
        <div id="PopUpMessage" runat="server"></div>
    </form>
</body>
</html>
