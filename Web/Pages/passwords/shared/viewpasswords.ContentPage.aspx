<%@ Page Language="vb" AutoEventWireup="false" MaintainScrollPositionOnPostback="true" CodeFile="ViewPasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" %>

<%@ Register Src="~/Controls/Tooltip.ascx" TagName="Tooltip" TagPrefix="uc" %>
<asp:Content ID="Content5" ContentPlaceHolderID="MainContent" runat="Server">
    
    <script type="text/javascript" src="/PasswordList-6.js?v=<%: Application("Version") %>"></script>

    <%--Edit Dialog--%>
    <telerik:RadWindowManager ID="ViewPasswordsRadWindow" EnableViewState="false" runat="server" Behaviors="Default" Animation="None" VisibleStatusbar="false">
        <Windows>
            <telerik:RadWindow ID="ViewPasswordsWindow" runat="server" Width="800" Height="600" ReloadOnShow="true" Modal="false"></telerik:RadWindow>
        </Windows>
    </telerik:RadWindowManager>

    <div id="lhs">

        <div id="divPasswordList" runat="Server">
            <uc:PasswordList ID="PasswordList1" runat="server" />
        </div>
        <div id="divFolderList" runat="Server">
            <uc:FolderList ID="FolderList1" runat="server" />
        </div>

    </div>

    <div id="rhs">

        <%--View Passwords Popout Light Box--%>
        <div class="popup_View" id="viewpasswordwindow" style="z-index: 408; display: none; position: absolute">
            <p>
                <div style="text-align: right; width: 841px;">
                    <a href="#" onclick="hidePopup('.popup_View')">
                        <img src="../Images/close.png" title="Close" />
                    </a>
                </div>
                <div style="background: url(../Images/viewpasswordbackground.jpg); background-repeat: no-repeat; color: White;">

                    <div style="padding: 20px 0 0 20px">

                        <h2 id="PasswordListTitle" runat="Server"></h2>

                        <h1 class="PasswordTitle" id="hTitle"></h1>

                        <div style="padding-top: 15px;">

                            <table class="PasswordViewTable" style="width: 100%;">
                                <tr>
                                    <td style="width: 25%;">User Name:
                                    </td>
                                    <td id="tdViewPasswordsUserName"></td>
                                </tr>
                                <tr>
                                    <td valign="top">Password:
                                    </td>
                                    <td valign="top">
                                        <span id="spViewPasswordsPassword" style="float: left; width: 240px; height: 20px; padding-top: 3px;"></span>

                                        <div id="d_clip_button" style="float: left;">
                                            <div class="multiple" id='copy_button' clipValue="" title="Copy password to clipboard" commandargument=""></div>
                                        </div>
                                       
                                    </td>
                                </tr>
                                <tr id="trViewPasswordsPasswordStrength">
                                    <%--  hidden until js used to change, depending on if password is locked--%>
                                    <td>Strength:</td>
                                    <td id="tdViewPasswordsPasswordStrength"></td>
                                </tr>
                                <tr id="trViewPasswordsDescription">
                                    <%--  hidden until js used to change, depending on if there is a description--%>
                                    <td valign="top">Description:
                                    </td>
                                    <td>
                                        <p id="tdViewPasswordsDescription"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordViewNotes">
                                    <td valign="top">Notes:
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordViewNotes"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField1" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField1" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField1"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField2" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField2" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField2"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField3" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField3" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField3"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField4" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField4" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField4"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField5" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField5" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField5"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField6" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField6" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField6"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField7" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField7" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField7"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField8" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField8" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <a id="aViewPasswordsGenericField8" target="_blank"></a>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField9" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField9" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField9"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField10" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField10" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField10"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField11" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField11" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField11"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField12" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField12" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField12"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField13" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField13" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField13"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField14" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField14" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField14"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField15" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField15" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField15"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField16" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField16" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField16"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField17" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField17" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField17"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField18" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField18" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField18"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField19" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField19" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField19"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField20" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField20" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField20"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField21" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField21" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField21"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField22" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField22" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField22"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField23" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField23" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField23"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField24" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField24" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField24"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField25" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField25" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField25"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField26" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewpasswordsGenericField26" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField26"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField27" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField27" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField27"></p>
                                    </td>
                                </tr>
                                <tr runat="server" id="trViewPasswordsGenericField28" style="display: none">
                                    <td valign="top">
                                        <asp:Label ID="lblViewPasswordsGenericField28" runat="server" />
                                    </td>
                                    <td valign="top">
                                        <p id="tdViewPasswordsGenericField28"></p>
                                    </td>
                                </tr>
                            </table>

                        </div>
                        <div id="divViewPasswordLaunchConnection" style="padding: 15px 0 0 100px" runat="Server">
                            <a id="anchorViewPasswordsLaunchConnection" class="GenericButton" target="_blank">Launch Connection</a>
                        </div>
                        <div id="divViewPasswordsManageLink" style="padding: 35px 20px 25px 0;">
                            <a href="#" onclick="pupulateEditPasswordDialog(); return false;">Manage This Password
                            </a>
                        </div>

                    </div>

                </div>
            </p>
        </div>

        <%--Generic PopUp Dialog for displaying info, for example when the list is no longer accessible--%>
        <div id="fade" class="black_overlay"></div>
        <div class="white_content" id="wc" style="z-index: 30000;">

            <div style="float: right; padding: 6px 6px 0 0;">
                <a href="#" onclick="closeWindow('#fade');">
                    <img src="../Images/close.png" title="Close" />
                </a>
            </div>
            <div class="popup_Body">
                <p id="popupInfo" runat="server"></p>
                <div style="margin-left: 400px;">
                    <asp:Button runat="server" ID="hiddenPostbackBtn" CssClass="Hidden" OnClick="DoEventsux" />
                    <input type="button" value="Ok" class="OKButton" onclick="closeWindow('#fade');" />
                </div>
            </div>
        </div>

        <%--Loading like the rest of the system, except we are showing and hiding after panels on the page--%>
        <div id="div_passwordlist_loading" style="padding-left: 50px">
            <p>
                <asp:Image ID="Image4" runat="server" ImageUrl="~/images/updating.gif" />
            </p>
            <p style="padding-left: 10px">
                <asp:Label ID="Label6" EnableViewState="false" runat="server" Text="Updating display - please wait..." CssClass="bodyTextGreen"></asp:Label>
            </p>
        </div>

        <div id="div_password_list" runat="server" style="display: none;">

            <uc:Tooltip ID="tooltip" runat="server" />

            <%--Display all passwords in a list box format - likes this for now--%>
            <telerik:RadGrid ID="gridPasswordsTelerik" runat="server" AllowSorting="True"
                OnItemDataBound="grid_ItemDataBound" AutoGenerateColumns="False" CellSpacing="0"
                Skin="Outlook" AlternatingItemStyle-Height="26" ItemStyle-Height="26" CssClass="PasswordList"
                GridLines="None" Width="100%" AllowFilteringByColumn="True" ShowFooter="false">
                <ClientSettings EnableRowHoverStyle="False">
                    <Selecting AllowRowSelect="false"></Selecting>
                    <ClientEvents OnGridCreated="GridCreated" />
                    <ClientEvents OnColumnShowing="GridColumnShowing" />
                    <ClientEvents OnColumnHiding="GridColumnHiding" />
                </ClientSettings>
                <ItemStyle Font-Bold="True" ForeColor="CornflowerBlue" BackColor="White" />
                <AlternatingItemStyle BackColor="White" />
                <PagerStyle AlwaysVisible="True" Mode="Slider" PageSizes="50,100,500" />

                <MasterTableView AutoGenerateColumns="False" AllowFilteringByColumn="True" PagerStyle-AlwaysVisible="True" ShowFooter="false"
                    CommandItemDisplay="Top" DataKeyNames="PasswordID">

                    <CommandItemStyle Height="40px" HorizontalAlign="Left" Font-Size="12px" BackColor="#EEEEEE"
                        Font-Bold="False" ForeColor="Black" />

                    <ColumnGroups>
                        <telerik:GridColumnGroup HeaderStyle-HorizontalAlign="Center" Name="ClickToCopyCredentials"
                            HeaderText="Launch these credentials" />
                        <telerik:GridColumnGroup HeaderStyle-HorizontalAlign="Center" Name="LaunchURL" HeaderText="Launch this web page" />
                    </ColumnGroups>

                    <Columns>
                        
                    </Columns>

                    <GroupingSettings ShowUnGroupButton="False"></GroupingSettings>

                    <ItemStyle BorderStyle="Solid" Height="26px" />
                    <AlternatingItemStyle Height="26px" BackColor="#EEF7F3" BorderStyle="Solid" />

                    <%--Autogenerated properties off, becuase cannot be Autogenerated with Grouping set for URL launch.
                    These are added manually, above, and need to manually add any new/extra fields, as required, and keep in order of table view (above)--%>
                </MasterTableView>
            </telerik:RadGrid>

        </div>
    </div>

    <asp:HiddenField ID="refreshFolderList" runat="server" />
</asp:Content>
