<%@ Page Language="C#" AutoEventWireup="false" CodeBehind="testscript.aspx.vb" Inherits="passwords_validationscripts_testscript" EnableViewState="True" ValidateRequest="false" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet-7721.css" type="text/css" rel="stylesheet"  />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <script src="/App_JScript/ace.js" type="text/javascript" charset="utf-8"></script>
    <script src="/App_JScript/mode-powershell.js"></script>
    <asp:Literal ID="Literal1" runat="server" />
    <style type="text/css" media="screen">
        /*Give the splitter bar a flatter look*/
        .rspCollapseBarExpand
        {        
           width:5px!important;      
        }       
          
        .rspCollapseBarCollapse
        {        
           width:5px!important;      
        }    

        .rspResizeBar      
        {      
            background: #f0f1f4 !important;
            border-color: #f0f1f4 !important;
        }   

        #editor { 
            position: relative;
            top: 0;
            right: 0;
            bottom: 0;
            left: 0;
        }

        #editor {
            border: 1px solid #DDD;
            border-radius: 4px;
            border-bottom-right-radius: 0px;
            margin-top: 5px;
        }            
    </style>

    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
    <!--<%=Session["PassiveNode"]%>-->
    </telerik:RadCodeBlock>

    <title></title>
<asp:Literal ID="litHead" runat="server" />
</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" AsyncPostBackTimeout = "3600" runat="server"></telerik:RadScriptManager>
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600" >
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="SaveButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="SaveButton" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="RunScriptButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RunScriptButton" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="ResultsDiv" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="Results" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="ClearResultsButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="ClearResultsButton" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="ResultsDiv" UpdatePanelRenderMode="Inline" />
                        <telerik:AjaxUpdatedControl ControlID="Results" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
           </AjaxSettings> 
        </telerik:RadAjaxManager>
        <div id="outerPageContainer" class="paddingContainer" style="padding: 0px; margin: 0px;">
            <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel">
                <div id="innerPageContainer" class="innerPageContainer" style="overflow: auto;">
                    <div id="paddingContainer" class="paddingContainer">

                        <div class="title">
                            <asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-powershell-16.png" ImageAlign="Baseline" />&nbsp;Test Script Manually</div>
                        <div class="line" style="width: 260px;"></div>
                        
                           To test the Password Validation script, you can make changes to the Script as required, specify appropriate paramaters, and then click the 'Run' button.

                            <table id="MyTable">
                                <tr>
                                    <td style="width: 49%; height: 100%; vertical-align: top;">
                                        
                                        <fieldset id="ResetScriptFieldSet">
                                        <legend class="title">Password Validation Script</legend>
                                            <div id="editor" runat="server"></div>
                                        </fieldset>
                                    </td>

                                    <td style="width: 20px;">&nbsp;</td>

                                    <td style="width: 49%; vertical-align: top;">
                                        <fieldset id="ParametersFieldSet">
                                        <legend class="title">Script Parameters</legend>
                                           
                                            <div style="height: 280px; overflow-y: auto;">
                                                Specify parameters here to pass to the script as appropriate - multiple Hosts can be specified by adding one per line.<br />
                                                <br />
                                                <table style="width: 100%; vertical-align: top;">
                                                    <tr>
                                                        <td style="vertical-align: top; width: 40%;">Hosts<br />
                                                            <asp:TextBox ID="Hosts" runat="server" Width="100%" TextMode="MultiLine" Rows="5"></asp:TextBox>
                                                        </td>
                                                        <td style="vertical-align: top; width: 10px">&nbsp;</td>
                                                        <td style="vertical-align: top; padding-top: 10px;">

                                                            <div ID="InstanceNameDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Instance Name:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="InstanceName" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="TitleDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Title:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="Title" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="URLDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">URL:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="URL" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="PortDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Port:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="Port" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="SQLPortDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">SQL Port:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="SQLPort" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="UsernameDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">UserName:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="Username" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField1Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">
                                                                            <asp:Label runat="server" ID="GenericField1Label"></asp:Label>
                                                                        </td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField1" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField2Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 2:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField2" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField3Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 3:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField3" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField4Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 4:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField4" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField5Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 5:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField5" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField6Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 6:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField6" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField7Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 7:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField7" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField8Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 8:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField8" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField9Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 9:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField9" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="GenericField10Div" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Generic Field 10:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="GenericField10" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="CurrentPasswordDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Current Password:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="CurrentPassword" runat="server" TextMode="Password" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="COMPlusNameDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">COMPlus Name:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="COMPlusName" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="ApplicationPoolNameDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Application Pool Name:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="ApplicationPoolName" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="ServiceNameDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Service Name:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="ServiceName" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="TaskNameDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Task Name:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="TaskName" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="OperatingSystemDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Operating System:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <telerik:RadComboBox runat="server" ID="OperatingSystems" Skin="Metro" Width="100%" AutoPostBack="false" MaxHeight="300" CausesValidation="false" CheckBoxes="false" DropDownWidth="304" NoWrap="True" EmptyMessage="-- Select OS --"></telerik:RadComboBox>
                                                                        </td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="DependenciesDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Dependencies:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="Dependencies" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="PrivilegedAccountUserNameDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Privileged Account UserName:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="PrivilegedAccountUserName" runat="server" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="PrivilegedAccountPasswordDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Privileged Account Password:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="PrivilegedAccountPassword" runat="server" TextMode="Password" Width="100%"></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="KeyTypeDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Key Type:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:RadioButtonList runat="server" ID="KeyType" RepeatDirection="Horizontal" AutoPostBack="false">
                                                                                <Items>
                                                                                    <asp:ListItem Value="OpenSSH" Selected="True" Text="OpenSSH"></asp:ListItem>
                                                                                    <asp:ListItem Value="Putty" Text="Putty"></asp:ListItem>
                                                                                </Items></asp:RadioButtonList>
                                                                        </td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="PrivilegedAccountPassPhraseDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">PassPhrase:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="PassPhrase" runat="server" Width="100%" TextMode="Password" AutoCompleteType="Disabled" autocomplete="off" ></asp:TextBox></td>
                                                                    </tr>
                                                                </table>
                                                            </div>

                                                            <div ID="PrivilegedAccountPrivKeyDiv" runat="server">
                                                                <table style="width: 100%;">
                                                                    <tr>
                                                                        <td style="vertical-align: top; width: 180px; display: block;">Private Key:</td>
                                                                        <td style="vertical-align: top; width: 100%;">
                                                                            <asp:TextBox ID="PrivateKey" runat="server" Width="100%" TextMode="MultiLine" Rows="10" AutoCompleteType="Disabled" autocomplete="off" ></asp:TextBox>
                                                                        </td>
                                                                    </tr>
                                                                </table>
                                                            </div>
                                                        </td>
                                                    </tr>
                                                </table>
                                            </div>
                                            
                                        </fieldset>

                                        <fieldset id="OutputFieldSet" style="min-height: 300px;">
                                        <legend class="title">Script Output</legend>
                                            <div id="OutputDiv" runat="server">
                                            <div id="ResultsDiv" runat="server" style="height: 100%;">
                                                 <asp:TextBox ID="Results" runat="server" Width="100%" Height="100%" TextMode="MultiLine" Text="Waiting for script to be run..." style="font-family: 'Courier New';"></asp:TextBox>
                                            </div>
                                            </div>                                           
                                        </fieldset>
                                    </td>
                                </tr>
                            </table>
                    </div>
                </div>

            </telerik:RadAjaxPanel>
        </div>
        
        <div class="popupFooter">
            <asp:Label ID="PermissionLabel" runat="server" Text="" Visible="False" ForeColor="#CC0033"></asp:Label>&nbsp;&nbsp;
            <img id="LoadingImage" src="/images/loading2.gif" style="margin-bottom: -3px; padding-right: 3px; display: none;" />
            <asp:LinkButton ID="RunScriptButton" runat="server" CssClass="stLink2" Text="Run Script" OnClientClick="ProcessRun();"></asp:LinkButton>
            <asp:LinkButton ID="ClearResultsButton" runat="server" CssClass="stLink2" Text="Clear Results"></asp:LinkButton>
            <asp:LinkButton ID="SaveButton" runat="server" CssClass="stLink2" Text="Save" OnClientClick="ProcessSave();"></asp:LinkButton>
            <asp:LinkButton ID="CancelButton" runat="server" CssClass="stLink2" Text="Close" OnClientClick="CloseWindow();" style="margin-right: 25px;"></asp:LinkButton>
        </div>

        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
            <script>
                var editor = ace.edit("editor");
                editor.setShowPrintMargin(false);
                editor.getSession().setMode("ace/mode/powershell"); //PowerShell Script

                var WindowHeight = parseInt(top.self.innerHeight * .9);
                var WindowWidth = parseInt(top.self.innerWidth * .9);

                $("#editor").height(parseInt(WindowHeight - 180));
                $("#editor").width(parseInt((WindowWidth - 50) / 2));

                var MaxHeight = $("#ResetScriptFieldSet").height();
                var ParametersFieldSetHeight = $("#ParametersFieldSet").height();
                $("#OutputFieldSet").height(MaxHeight - ParametersFieldSetHeight - 14);
                $("#OutputDiv").height(MaxHeight - ParametersFieldSetHeight - 65);

                editor.gotoLine(1);
            </script>
         </telerik:RadCodeBlock>


        <textarea ID="HiddenScript" style="display: none;" runat="server"></textarea>
        <asp:TextBox ID="ScriptName" runat="server" style="display: none;"></asp:TextBox>
    </form>
</body>
</html>
