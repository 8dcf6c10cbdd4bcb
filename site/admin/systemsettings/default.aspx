<%@ Page Language="C#" AutoEventWireup="true" Inherits="admin_systemsettings_default" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title></title>
    <asp:Literal ID="litHead" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <div class="mainPanel">
            System Settings<br /><br />
            <telerik:RadTabStrip ID="RadTabStrip1" runat="server" MultiPageID="RadMultiPage1" SelectedIndex="0">
                <Tabs>
                    <telerik:RadTab Text="General" />
                    <telerik:RadTab Text="Branding" />
                    <telerik:RadTab Text="Authentication Options" />
                    <telerik:RadTab Text="Active Directory Options" />
                    <telerik:RadTab Text="Email Options" />
                    <telerik:RadTab Text="Password Generator" />
                    <telerik:RadTab Text="Password Reset Options" />
                    <telerik:RadTab Text="Password List Options" />
                    <telerik:RadTab Text="API Keys" />
                    <telerik:RadTab Text="Folder Options" />
                    <telerik:RadTab Text="Hosts" />
                </Tabs>
            </telerik:RadTabStrip>
            <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">
                <telerik:RadPageView ID="GeneralPage" runat="server">
                    <table>
                        <tr><td>Page Title</td><td><asp:TextBox ID="PageTitle" runat="server" Width="330px" /></td></tr>
                        <tr><td>Dialog Title</td><td><asp:TextBox ID="DialogTitle" runat="server" Width="330px" /></td></tr>
                        <tr><td>Navigation Menu</td><td><asp:RadioButtonList ID="NavigationMenuType" runat="server" RepeatDirection="Horizontal"><asp:ListItem Text="Horizontal" Value="H" /><asp:ListItem Text="Vertical" Value="V" /></asp:RadioButtonList></td></tr>
                        <tr><td>Locale</td><td><telerik:RadComboBox ID="LocaleComboBox" runat="server" Width="330px" /></td></tr>
                        <tr><td>Inactivity Timeout (minutes)</td><td><asp:TextBox ID="InactivityTimeout" runat="server" Width="50px" /><asp:RequiredFieldValidator ID="InactivityTimeoutRequired" runat="server" ControlToValidate="InactivityTimeout" Display="None" ErrorMessage="Inactivity Timeout must be a whole number." /><asp:CompareValidator ID="InactivityTimeoutValidator" runat="server" ControlToValidate="InactivityTimeout" Type="Integer" Operator="DataTypeCheck" Display="None" ErrorMessage="Inactivity Timeout must be a whole number." /></td></tr>
                        <tr><td>Disable the Guided Tour</td><td><asp:RadioButtonList ID="DisableGuidedTour" runat="server" RepeatDirection="Horizontal"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList></td></tr>
                    </table>
                </telerik:RadPageView>
                <telerik:RadPageView ID="BrandingPage" runat="server">
                    <div id="LogoBaseColorDiv" runat="server"><img id="PasswordstateLogo" runat="server" src="/images/logos/passwordstate_logo.png" alt="" /></div>
                    <telerik:RadAsyncUpload ID="AsyncUpload1" runat="server" />
                    <img id="DialogLogo" runat="server" src="/images/logos/dialog_logo.png" alt="" />
                    <telerik:RadAsyncUpload ID="AsyncUpload2" runat="server" />
                    <img id="MobileLogo" runat="server" src="/mobile/images/mobilelogo.png" alt="" />
                    <telerik:RadButton ID="RestoreLogoButton" runat="server" Text="Restore Default Logos" CausesValidation="false" />
                    <asp:TextBox ID="HiddenTitleLogoFileName" runat="server" style="display: none;" />
                    <asp:TextBox ID="HiddenDialogLogoFileName" runat="server" style="display: none;" />
                    <asp:TextBox ID="HiddenMobileLogoFileName" runat="server" style="display: none;" />
                    <br />Base Color <telerik:RadColorPicker ID="BasePalettePreview" runat="server" />
                    Background Color <telerik:RadColorPicker ID="BackgroundPalettePreview" runat="server" />
                </telerik:RadPageView>
                <telerik:RadPageView ID="AuthenticationPage" runat="server">
                    <table>
                        <tr><td>Authentication Option</td><td><telerik:RadComboBox ID="AuthenticationOption" runat="server" Width="330px">
                            <telerik:RadComboBoxItem Text="Passthrough AD Authentication" Value="0" />
                            <telerik:RadComboBoxItem Text="Google Authenticator" Value="5" />
                            <telerik:RadComboBoxItem Text="RSA SecurID Authentication" Value="6" />
                            <telerik:RadComboBoxItem Text="ScramblePad Authentication" Value="7" />
                            <telerik:RadComboBoxItem Text="Email Temporary Pin Code" Value="10" />
                            <telerik:RadComboBoxItem Text="AuthAnvil Authentication" Value="12" />
                            <telerik:RadComboBoxItem Text="Duo Push Authentication" Value="14" />
                            <telerik:RadComboBoxItem Text="SafeNet Authentication" Value="16" />
                            <telerik:RadComboBoxItem Text="One-Time Password" Value="18" />
                            <telerik:RadComboBoxItem Text="RADIUS Authentication" Value="21" />
                            <telerik:RadComboBoxItem Text="Manual AD Authentication" Value="1" />
                            <telerik:RadComboBoxItem Text="Manual AD and Google Authenticator" Value="2" />
                            <telerik:RadComboBoxItem Text="Manual AD and RSA SecurID Authentication" Value="3" />
                            <telerik:RadComboBoxItem Text="Manual AD and ScramblePad Authentication" Value="4" />
                            <telerik:RadComboBoxItem Text="Manual AD and Email Temporary Pin Code" Value="9" />
                            <telerik:RadComboBoxItem Text="Manual AD and AuthAnvil Authentication" Value="11" />
                            <telerik:RadComboBoxItem Text="Manual AD and Duo Push Authentication" Value="13" />
                            <telerik:RadComboBoxItem Text="Manual AD and SafeNet Authentication" Value="15" />
                            <telerik:RadComboBoxItem Text="Manual AD and One-Time Password" Value="17" />
                            <telerik:RadComboBoxItem Text="Manual AD and RADIUS Authentication" Value="20" />
                            <telerik:RadComboBoxItem Text="Separate Password" Value="8" />
                        </telerik:RadComboBox></td></tr>
                        <tr><td>Authentication for Denied IP Addresses</td><td><telerik:RadComboBox ID="DeniedIPAuthOption" runat="server" Width="330px">
                            <telerik:RadComboBoxItem Text="Google Authenticator" Value="5" />
                            <telerik:RadComboBoxItem Text="RSA SecurID Authentication" Value="6" />
                            <telerik:RadComboBoxItem Text="ScramblePad Authentication" Value="7" />
                            <telerik:RadComboBoxItem Text="Email Temporary Pin Code" Value="10" />
                            <telerik:RadComboBoxItem Text="AuthAnvil Authentication" Value="12" />
                            <telerik:RadComboBoxItem Text="Duo Push Authentication" Value="14" />
                            <telerik:RadComboBoxItem Text="SafeNet Authentication" Value="16" />
                            <telerik:RadComboBoxItem Text="One-Time Password" Value="18" />
                            <telerik:RadComboBoxItem Text="RADIUS Authentication" Value="21" />
                            <telerik:RadComboBoxItem Text="Manual AD Authentication" Value="1" />
                            <telerik:RadComboBoxItem Text="Manual AD and Google Authenticator" Value="2" />
                            <telerik:RadComboBoxItem Text="Manual AD and RSA SecurID Authentication" Value="3" />
                            <telerik:RadComboBoxItem Text="Manual AD and ScramblePad Authentication" Value="4" />
                            <telerik:RadComboBoxItem Text="Manual AD and Email Temporary Pin Code" Value="9" />
                            <telerik:RadComboBoxItem Text="Manual AD and AuthAnvil Authentication" Value="11" />
                            <telerik:RadComboBoxItem Text="Manual AD and Duo Push Authentication" Value="13" />
                            <telerik:RadComboBoxItem Text="Manual AD and SafeNet Authentication" Value="15" />
                            <telerik:RadComboBoxItem Text="Manual AD and One-Time Password" Value="17" />
                            <telerik:RadComboBoxItem Text="Manual AD and RADIUS Authentication" Value="20" />
                            <telerik:RadComboBoxItem Text="Separate Password" Value="8" />
                        </telerik:RadComboBox></td></tr>
                        <tr><td>Mobile Authentication</td><td><telerik:RadComboBox ID="MobileAuthenticationOption" runat="server" Width="330px">
                            <telerik:RadComboBoxItem Text="Active Directory Authentication" Value="0" />
                            <telerik:RadComboBoxItem Text="Forms Based Authentication" Value="1" />
                        </telerik:RadComboBox></td></tr>
                        <tr><td>Forms Based Authentication</td><td><asp:RadioButtonList ID="FormsBasedAuthentication" runat="server" RepeatDirection="Horizontal"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList></td></tr>
                        <tr><td>Failed Login Attempts Allowed</td><td><asp:TextBox ID="BruteForceAttempts" runat="server" Width="50px" /><asp:RequiredFieldValidator ID="BruteForceAttemptsRequired" runat="server" ControlToValidate="BruteForceAttempts" Display="None" ErrorMessage="Failed Login Attempts Allowed must be a whole number." /><asp:CompareValidator ID="BruteForceAttemptsValidator" runat="server" ControlToValidate="BruteForceAttempts" Type="Integer" Operator="DataTypeCheck" Display="None" ErrorMessage="Failed Login Attempts Allowed must be a whole number." /></td></tr>
                    </table>
                </telerik:RadPageView>
                <telerik:RadPageView ID="ADOptionsPage" runat="server">
                    <table>
                        <tr><td>Anonymous AD Connectivity</td><td><asp:RadioButtonList ID="ADAnonymousEnabled" runat="server" RepeatDirection="Horizontal"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList></td></tr>
                        <tr><td>Allow AD Actions</td><td><asp:RadioButtonList ID="AllowADActions" runat="server" RepeatDirection="Horizontal"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList></td></tr>
                    </table>
                </telerik:RadPageView>
                <telerik:RadPageView ID="EmailPage" runat="server">
                    <table>
                        <tr><td>Mail Server</td><td><asp:TextBox ID="MailServer" runat="server" Width="330px" /></td></tr>
                        <tr><td>Mail Server Port</td><td><asp:TextBox ID="MailServerPort" runat="server" Width="50px" /><asp:RequiredFieldValidator ID="MailServerPortRequired" runat="server" ControlToValidate="MailServerPort" Display="None" ErrorMessage="Mail Server Port must be a whole number." /><asp:CompareValidator ID="MailServerPortValidator" runat="server" ControlToValidate="MailServerPort" Type="Integer" Operator="DataTypeCheck" Display="None" ErrorMessage="Mail Server Port must be a whole number." /></td></tr>
                        <tr><td>From Email Address</td><td><asp:TextBox ID="FromEmailAddress" runat="server" Width="330px" /></td></tr>
                        <tr><td>Send through a Mailbox</td><td><asp:RadioButtonList ID="UseMailboxtoSend" runat="server" RepeatDirection="Horizontal" AutoPostBack="true"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList></td></tr>
                    </table>
                    <div id="MailboxSettings" runat="server" style="display: none;">Mailbox Password <asp:TextBox ID="Password" runat="server" TextMode="Password" /></div>
                </telerik:RadPageView>
                <telerik:RadPageView ID="GeneratorPage" runat="server">
                    <table>
                        <tr><td>Default Password Generator</td><td><telerik:RadComboBox ID="DefaultPasswordGenerator" runat="server" Width="330px" /></td></tr>
                        <tr><td>Prevent Personal Generator Options</td><td><asp:RadioButtonList ID="PreventPersonalGenerator" runat="server" RepeatDirection="Horizontal" AutoPostBack="true"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList></td></tr>
                        <tr><td>Prevent Generator Changes</td><td><asp:RadioButtonList ID="PreventGeneratorChange" runat="server" RepeatDirection="Horizontal"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList></td></tr>
                    </table>
                </telerik:RadPageView>
                <telerik:RadPageView ID="PasswordResetPage" runat="server">
                    Allow Password Resets on Shared Password Lists <asp:RadioButtonList ID="APR_Shared_Enabled" runat="server" RepeatDirection="Horizontal"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList>
                </telerik:RadPageView>
                <telerik:RadPageView ID="PasswordListOptionsPage" runat="server">
                    Allow Exporting of Shared Password Lists <asp:RadioButtonList ID="ExportSharedPasswordLists" runat="server" RepeatDirection="Horizontal"><asp:ListItem Text="Yes" Value="True" /><asp:ListItem Text="No" Value="False" /></asp:RadioButtonList>
                </telerik:RadPageView>
                <telerik:RadPageView ID="APIKeyPage" runat="server">
                    Password Generator API Key <asp:TextBox ID="PasswordGeneratorAPIKey" runat="server" Width="330px" />
                </telerik:RadPageView>
                <telerik:RadPageView ID="FolderOptionsPage" runat="server" />
                <telerik:RadPageView ID="HostsPage" runat="server" />
            </telerik:RadMultiPage>
            <br />
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink2" Text="Save" />&nbsp;|&nbsp;<asp:LinkButton ID="SaveCloseButton" runat="server" CssClass="stLink2" Text="Save &amp; Close" />
            <asp:ValidationSummary ID="ValidationSummary1" runat="server" ForeColor="Red" />
        </div>
    </form>
</body>
</html>
