<%@ Page Language="C#" AutoEventWireup="false" Inherits="upgrades_reencrypt7580_Default" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link rel="shortcut icon" type="image/x-icon" href="~/images/favicon.ico" />
<link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <title>Passwordstate</title><asp:Literal ID="litHead" runat="server" />
<style type="text/css">
html, body, form 
{
height:100%;
margin:0;
padding:0;
overflow:hidden;
}

#wrapper {
width: 100%;
height: 100%;
margin: auto;
position: relative;
}

#header {
height: 72px !important;
}

#headerTable {
    height: 36px !important; /* 36 pixels less than #header  */
}

#content {
position:absolute;
top: 74px !important;
bottom: 40px !important;
width:100%;
overflow: none;
}

#footer {
height: 40px !important;
width:100%;
position:absolute;
bottom:0;
color: #fff;
}    

/* Hide the paging controls as we don't want them used */
.RadGrid_Metro .rgPagePrev {
    display: none !important;
}
.RadGrid_Metro .rgPageNext {
    display: none !important;
}
.RadGrid .rgPageLast, .RadGrid .rgPageFirst {
    display: none !important;
}  
.RadGrid .rgArrPart1 {
display: none !important;
}
</style>
     <Telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">

        function StartUpgrade() {
            if (document.getElementById('BeginUpgradeButton').className != 'aspNetDisabled stLink2_Disabled') {
                document.getElementById('BeginUpgradeButton').className = 'aspNetDisabled stLink2_Disabled';
                document.getElementById('BeginUpgradeButton').innerHTML = "Please Wait...";
                document.getElementById('StatusLabel').innerText = 'Status: Please Wait...';
                window.location.href = document.getElementById('BeginUpgradeButton').href;
            }
        }

        function ProcessTable(tableName) {
            document.getElementById('StatusLabel').innerText = 'Status: Please Wait...';
            window.location.href = document.getElementById(tableName).href;
        }

        function FinishProcessing() {
            document.getElementById('BeginUpgradeButton').innerHTML = "Redirecting...";
            document.getElementById('StatusLabel').innerText = 'Status: Redirecting. Please Wait...';
            window.location.href = document.getElementById('FinishButton').href;
        }
    </script>
    </Telerik:RadCodeBlock>
</head>
<body class="PageBackground">
<form id="form1" runat="server">
    <Telerik:RadScriptManager runat="server" ID="RadScriptManager1" AsyncPostBackTimeout="3600"></Telerik:RadScriptManager>
    <Telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
    <AjaxSettings>
        <Telerik:AjaxSetting AjaxControlID="BeginUpgradeButton">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="BeginUpgradeButton" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="UpgradeButton">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table1Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table2Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table3Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table4Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table5Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table6Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table7Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table8Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table9Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table10Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table11Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table12Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table13Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table14Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table15Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table16Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table17Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table18Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table19Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table20Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table21Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table22Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table23Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table24Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table25Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table26Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
        <Telerik:AjaxSetting AjaxControlID="Table27Button">
            <UpdatedControls>
                <Telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                <Telerik:AjaxUpdatedControl ControlID="RadGrid1" />
            </UpdatedControls>
        </Telerik:AjaxSetting>
    </AjaxSettings>
    <ClientEvents />
    </Telerik:RadAjaxManager>
    <div style="height: 100%;" class="PageBackground">
        <div id="wrapper">
            <!-- Header -->
            <div id="header" class="BaseColor">
                <table style="width: 100%; border-style: none;">
                    <tr>
                        <td style="padding-top: 3px; vertical-align: top;">
                            <a href="/" title="Passwordstate Home Page">
                                <img id="PasswordstateLogo" runat="server" src="/images/logos/passwordstate_logo.png" alt="Passwordstate Home Page" style="float: left; border-style: none; margin-left: -3px; padding-right: 10px;" />
                            </a>
                        </td>
                    </tr>
                </table>
                <div style="height: 35px; background-color: #f0f1f4; padding-top: 7px;">
                    <div id="NavTitle" class="panelTitle" style="float: left; width: 270px; margin-left: 7px;">Passwordstate Upgrade</div>
                </div>
            </div>

            <!-- Content -->
            <div id="content">
                <div id="pageContainer" class="pageContainer" style="height: 100%; overflow: auto;">
                    <div class="title"><asp:Image runat="server" ImageUrl="~/images/black-upgrade-16.png" ImageAlign="Baseline" ID="Image2" />&nbsp;Step 3 - Re-Encrypt Data</div> 
                    <div class="line" style="width: 280px;"></div>
                    To begin the process of re-encrypting all relevant data, please click on the <strong>'Re-Encrypt Data'</strong> button at the bottom of the page.
                    <br /><br /><br />
                                            
                     <Telerik:RadGrid ID="RadGrid1" Width="823px" AllowPaging="True" AllowSorting="False" ShowStatusBar="True" Skin="Metro" 
        EnableLinqExpressions="False" runat="server" AutoGenerateColumns="False" AllowFilteringByColumn="false"
        AllowColumnResize="False" PageSize="15">
    <MasterTableView DataKeyNames="StatusID" ClientDataKeyNames="StatusID" PagerStyle-Mode="NextPrev">
        <Columns>
            <Telerik:GridTemplateColumn UniqueName="TableName" HeaderText="Table Name" DataType="System.String" DataField="TableName" SortExpression="TableName" AutoPostBackOnFilter="true">
                <ItemTemplate><%#HttpUtility.HtmlEncode(Eval("TableName").ToString())%></ItemTemplate>
                <ItemStyle />
            </Telerik:GridTemplateColumn>
            <Telerik:GridTemplateColumn UniqueName="RecordCount" HeaderText="Record Count" DataType="System.String" DataField="RecordCount" SortExpression="RecordCount" AutoPostBackOnFilter="true">
                <ItemTemplate><%#HttpUtility.HtmlEncode(Eval("RecordCount").ToString())%></ItemTemplate>
                <ItemStyle />
            </Telerik:GridTemplateColumn>
            <Telerik:GridTemplateColumn UniqueName="Status" HeaderText="Status" DataType="System.Int16" DataField="Status" SortExpression="Status"
                HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="100px" Reorderable="false" AllowFiltering="false">
                <ItemTemplate><asp:Image ID="StatusImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# ReturnStatusImage(Eval("Status")) %>' />
                            </ItemTemplate>
                <ItemStyle />
            </Telerik:GridTemplateColumn>
        </Columns>
    </MasterTableView>
    <GroupingSettings CaseSensitive="False" />
    <ClientSettings AllowColumnsReorder="True" ReorderColumnsOnClient="False" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="true">
        <Selecting AllowRowSelect="False" />
        <Resizing AllowResizeToFit="True" AllowColumnResize="true" AllowRowResize="False" ResizeGridOnColumnResize="False" ClipCellContentOnResize="false" EnableRealTimeResize="false" />
    </ClientSettings>
    <FilterMenu EnableTheming="True" Skin="Metro"><CollapseAnimation Duration="200" Type="OutQuint"></CollapseAnimation></FilterMenu>
</Telerik:RadGrid>

                    <table cellpadding="0" cellspacing="0" border="0" style="width: 823px; padding-top: 8px;">
                        <tr>
                            <td>
                                <asp:Label runat="server" ID="StatusLabel" Text="Status:&nbsp;" style="float: left;"></asp:Label>
                            </td>
                            <td align="right">
                                <asp:LinkButton runat="server" ID="BeginUpgradeButton" CssClass="stLink2" OnClientClick="StartUpgrade(); return false;">Re-Encrypt Data</asp:LinkButton>
                            </td>
                        </tr>
                    </table>
                    
                    <br /><br /><br />
                </div>
            </div>
        </div>
    </div>
    <asp:LinkButton runat="server" ID="UpgradeButton" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table1Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table2Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table3Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table4Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table5Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table6Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table7Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table8Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table9Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table10Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table11Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table12Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table13Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table14Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table15Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table16Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table17Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table18Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table19Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table20Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table21Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table22Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table23Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table24Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table25Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table26Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="Table27Button" style="display: none;"></asp:LinkButton>
    <asp:LinkButton runat="server" ID="FinishButton" style="display: none;"></asp:LinkButton>
    <div runat="server" id="PopUpMessage" class="popupmessage"></div>
</form>            
</body>
</html>
