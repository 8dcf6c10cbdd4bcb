<%@ Page Language="vb" MasterPageFile="~/Default.Master" AutoEventWireup="false" Inherits="passwords_Shared_viewpasswords" EnableEventValidation="false" CodeFile="viewpasswords.aspx.vb" buffer="true" %>


<%@ Register TagPrefix="asp" Namespace="System.Web.UI" Assembly="System.Web.Extensions" %>
<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>

<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolder1" runat="server">
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">

    var PasswordListID = '<%=Session("PasswordListID")%>';
    $(document).ready(function () {

		$('#dockableElement').css("border", "black 1px solid");    //displays the black border below the tabs

		setSplitterHeight();                                       //initial setup for the window

            {
                setTimeout(function () {
                    <%If Request.QueryString("QuickNav") <> "true" Then%> //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx
                    var comboBox = $find("<%=RadComboBox1.ClientID%>");
                    comboBox.focus();
                    <%End If%>
                    }, 100);
            }

            <%If Request.QueryString("RefreshTree") = "True" Then%>
                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx
                window.parent.RefreshPasswordsTree('<%=Session("PasswordListID")%>');
            <%End If
              If Session("PassiveNode") = False AndAlso Session("ShowTour") = True And Session("DisableGuidedTour") = "False" Then%>
                //Opening the tour popup window
                top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);

                <%End If%>

            //If the passed URL is for a Password Permalink, we need to open the Edit Popup screen as appropriate.
            var viewPasswordLink = '<%=Request.QueryString("ViewPassword")%>';
            if (viewPasswordLink == 'true') {
                var myQueryString = '<%=Request.QueryString.ToString%>';
                var popupURL = '/passwords/shared/editpassword.aspx?' + myQueryString;
                OpenAddEditPasswordWindow(popupURL, 720, 550);
            }

           //Display the popup guide if we need to
           var ShowGuide = '<%=Server.HTMLEncode(Session("ShowGuide"))%>';
           if (ShowGuide == 'True') {
               //Opening the popup window
               var coord = findPos(document.getElementById("PasswordGridActionsMenu"));
               var width = document.getElementById('PasswordGridActionsMenu').clientWidth;
               top.HideGuide();
               top.openMyRadWindow("/video_popup.aspx?FileName=AccessingPasswords", (coord.left + (width / 1.5)), coord.top + 20);
           }

        });

    var NavigatedFromAdministration = '<%=Session("NavigatedFromAdministration")%>';
    var NavigatedFromAdministrationArea = ('<%=Session("NavigatedFromAdministration")%>' != '');

    var _timer;


    function onRequestStart(sender, args) {
        if (args.EventTarget.indexOf("DeleteChildPasswordList") > 0) {
            //is Delete Password List
        }
        else if (args.EventTarget.indexOf("RadTreeView1") > 0) {
            //is Password Lists TreeView Delete
            console.log("this is an async postback");
            args.set_enableAjax(false);
        }
    }

    function CheckForSplitterOffScreen(sender, args) {
        if (sender.ClientID == "RadSplitter1") {
            if (args._paneID == RadPane1_ClientID) {
                if (args._contentElement.offsetLeft + args._contentElement.offsetWidth < 80) {
                    args._size = '0%';
                }
            }
        }
    }

    function ShowSaveChangesButton() {
        $("#SaveChangesButton").show();
    }

    function ClearSaveChangesButton() {
        $("#SaveChangesButton").hide();
    }


    function ShowSubmitButton() {
        $("#SubmitGridSelectionButton").show();
    }

    //called from Java Script in editpassword.aspx popup
    function RequestUpdateFolders() {
        //force an update on the TreeViews
        $find("<%=RadAjaxManager1.ClientID %>").ajaxRequest("RebuildTree");
    }

    function refreshGridAndTree(EntityID, passwordID) {
        $(document).ready(function () {
            ForceTreeRefresh = true;
            $find("<%=RadAjaxManager1.ClientID %>").ajaxRequest();
        });
    }

    function sendAjaxRequest(arg3) {
        $find("<%=RadAjaxManager1.ClientID %>").ajaxRequest(arg3);
    }

    function filterUserID(UserID) {
        var RecentActivity_Visible = '<%=Session("RecentActivity_Visible")%>';

        $(document).ready(function () {
			$('#CurrentFilters').show();
			$('#searchPasswords').val('');

            if ($('#UserIDText').length) //only do these checks if we have a UserID text box on the View Password Page
            {
                if (RecentActivity_Visible == "False") //Check that we have enough permisssions to view the user panel
                {
                    top.displayNotificationConfirmationMessage("You do not have the required permissions to filter by user.", "error");
                    window.focus();
                    return;
                }
            }

            var arg3 = 'FilterUserID' + '~' + UserID + '~' + PasswordListID;
            $find("<%=RadAjaxManager1.ClientID %>").ajaxRequest(arg3);
        });
    }

    function ClearAllFilters() {
        $('#CurrentFilters').hide();
		$('#searchPasswords').val('');
        $("#hiddenSearchText").val("");
        sendAjaxRequest("ClearAllFilters~<%=Session("PasswordListID")%>");
    }


    var timeOutValue = 900000; //default timeout is 15 minutes
    <%If Session("AutoHidePasswords").ToString <> "" Then%>
                timeOutValue = parseInt(<%=Session("AutoHidePasswords")%>) * 1000;
            <%End If
      If Session("AutoHidePasswordsComplexity").ToString <> "" Then%>
                timeOutValue = parseInt(timeOutValue) - (parseInt(<%=Session("AutoHidePasswordsComplexity")%>) * 1000);
                if (timeOutValue < 600000) { //Can't allow this number to go too low
                    timeOutValue = 600000;
                }
        <%End If
      If Session("AutoHidePasswordsLength").ToString <> "" Then%>
                timeOutValue = parseInt(timeOutValue) - (parseInt(<%=Session("AutoHidePasswordsLength")%>) * 1000);
                if (timeOutValue < 600000) { //Can't allow this number to go too low
                    timeOutValue = 600000;
                }
    <%End If%>

    function RefreshPasswordListTree() {
        window.parent.RefreshPasswordsTree('<%=Session("PasswordListID")%>');
    }


</script>
</telerik:RadCodeBlock>
<br />
<table cellpadding="0" cellspacing="0" width="100%">
    <tr>
        <td valign="top">
            <table cellpadding="0" cellspacing="0">
                <tr valign="top">
                    <td style="padding-top: 18px">
                        <div id="passwordsToolBarDiv" style="width: 100%;">
                        </div>
                    </td>
                    <%If Session("NavigatedFromAdministration") = "Passwords" Then%>
                    <td>
                        <div id="backToPasswordsBtn" style="padding-left: 10px;">
                            <telerik:RadButton ID="RadButton1" runat="server" BorderStyle="None" Height="30px"
                                Text="Go Back To Passwords Admin" Width="160px" ButtonType="LinkButton" OnClick="GoBackToPasswordsShared" Font-Size="11px">
                                <Icon PrimaryIconCssClass="TelerikDNNModule_iisback_16x16" PrimaryIconTop="7px" PrimaryIconLeft="7px" />
                            </telerik:RadButton>
                        </div>
                    </td>
                    <%End If%>
                    <%If Session("NavigatedFromAdministration") = "PasswordsMobileAccess" Then%>
                    <td>
                        <div id="backToPasswordsBtn" style="padding-left: 10px;">
                            <telerik:RadButton ID="RadButton2" runat="server" BorderStyle="None" Height="30px"
                                Text="Go Back To Passwords Mobile Access" Width="191px" ButtonType="LinkButton" OnClick="GoBackToMobilePasswordsAdmin" Font-Size="11px">
                                <Icon PrimaryIconCssClass="TelerikDNNModule_iisback_16x16" PrimaryIconTop="7px" PrimaryIconLeft="7px" />
                            </telerik:RadButton>
                        </div>
                    </td>
                    <%End If%>
                    <%If Session("NavigatedFromAdministration") = "PasswordsAdmin" Then%>
                    <td>
                        <div id="backToPasswordsBtn" style="padding-left: 10px;">
                            <telerik:RadButton ID="RadButton3" runat="server" BorderStyle="None" Height="30px"
                                Text="Go Back To Passwords Admin" Width="160px" ButtonType="LinkButton" OnClick="GoBackToPasswordsAdmin" Font-Size="11px">
                                <Icon PrimaryIconCssClass="TelerikDNNModule_iisback_16x16" PrimaryIconTop="7px" PrimaryIconLeft="7px" />
                            </telerik:RadButton>
                        </div>
                    </td>
                    <%End If%>
                    <%If Session("NavigatedFromAdministration") = "MobilePasswordsAdmin" Then%>
                    <td>
                        <div id="backToPasswordsBtn" style="padding-left: 10px;">
                            <telerik:RadButton ID="RadButton4" runat="server" BorderStyle="None" Height="30px"
                                Text="Go Back To Passwords Mobile Access" Width="191px" ButtonType="LinkButton" OnClick="GoBackToMobilePasswordsAdmin" Font-Size="11px">
                                <Icon PrimaryIconCssClass="TelerikDNNModule_iisback_16x16" PrimaryIconTop="7px" PrimaryIconLeft="7px" />
                            </telerik:RadButton>
                        </div>
                    </td>
                    <%End If%>
                </tr>
            </table>
        </td>
        <td align="right">
			<asp:HiddenField ID="CurrentFilters" Value="false" runat="server" />
            <div id="searchPasswordsDiv" style="padding-top: 10px; padding-right: 15px;">

				<a onclick="bindDatagrid('', '');" id="ClearPasswordsFilterBtn" class="k-button ClearPasswordsFilter" style="display: none">
                    <%=ReadResouceValNative(1790, CultureInfo)%></a>

				<asp:TextBox ID="searchPasswords" class="k-textbox searchPasswords" Style="padding-left: 5px; margin-left: 10px; width: 200px;" runat="server"></asp:TextBox>
                <label for="searchPasswords" class="ShowToolTip" title="<%=ReadResouceValNative(7425, CultureInfo)%>"
                    style="position: relative; left: -14px; cursor: help; padding-top: 2px;">
                    <img src="/images/info16.png" width="16" height="16" /></label>
            </div>
        </td>
    </tr>
</table>
<asp:UpdatePanel runat="server" ID="updPanelMain" EnableViewState="False">
    <ContentTemplate>
        <telerik:RadMenu ID="ExportMenu" runat="server">
            <Items>
                <telerik:RadMenuItem runat="server" Text="<%$ translate:ExportExcel %>" ImageUrl="/images/page_excel.png"
                    OnClick="ExportPasswordList_Click">
                </telerik:RadMenuItem>

                <telerik:RadMenuItem runat="server" Text="<%$ translate:ExportCSV %>" ImageUrl="/images/CSV_Icon.png"
                    OnClick="ExportPasswordList_Click">
                </telerik:RadMenuItem>                
            </Items>
        </telerik:RadMenu>
    </ContentTemplate>
</asp:UpdatePanel>
</asp:Content>
