Imports System.Management.Automation

''' <summary>
''' Code-behind of the Password Validation script test page (part 045, ?ValidationScriptID=): the script runs once for each
''' host through PowerShell, with the host and the values of the parameter boxes passed as its parameters.
''' </summary>
Partial Public Class passwords_validationscripts_testscript
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>Each script parameter, the div showing its box, and the box.</summary>
    Private Function ScriptParameters() As Object()()
        Return {({"InstanceName", InstanceNameDiv, InstanceName}), ({"Title", TitleDiv, Title}), ({"URL", URLDiv, URL}), ({"Port", PortDiv, Port}),
                ({"SQLPort", SQLPortDiv, SQLPort}), ({"UserName", UsernameDiv, Username}), ({"GenericField1", GenericField1Div, GenericField1}),
                ({"GenericField2", GenericField2Div, GenericField2}), ({"GenericField3", GenericField3Div, GenericField3}), ({"GenericField4", GenericField4Div, GenericField4}),
                ({"GenericField5", GenericField5Div, GenericField5}), ({"GenericField6", GenericField6Div, GenericField6}), ({"GenericField7", GenericField7Div, GenericField7}),
                ({"GenericField8", GenericField8Div, GenericField8}), ({"GenericField9", GenericField9Div, GenericField9}), ({"GenericField10", GenericField10Div, GenericField10}),
                ({"CurrentPassword", CurrentPasswordDiv, CurrentPassword}), ({"COMPlusName", COMPlusNameDiv, COMPlusName}),
                ({"ApplicationPoolName", ApplicationPoolNameDiv, ApplicationPoolName}), ({"ServiceName", ServiceNameDiv, ServiceName}), ({"TaskName", TaskNameDiv, TaskName}),
                ({"OperatingSystem", OperatingSystemDiv, OperatingSystems}), ({"Dependencies", DependenciesDiv, Dependencies}),
                ({"PrivilegedAccountUserName", PrivilegedAccountUserNameDiv, PrivilegedAccountUserName}),
                ({"PrivilegedAccountPassword", PrivilegedAccountPasswordDiv, PrivilegedAccountPassword}), ({"KeyType", KeyTypeDiv, KeyType}),
                ({"PassPhrase", PrivilegedAccountPassPhraseDiv, PassPhrase}), ({"PrivateKey", PrivilegedAccountPrivKeyDiv, PrivateKey})}
    End Function

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()
            Literal1.Text = "<script type=""text/javascript"">function CopyScript() { document.getElementById('HiddenScript').value = ace.edit('editor').getValue(); } " &
                "function ProcessRun() { CopyScript(); document.getElementById('LoadingImage').style.display = ''; } function ProcessSave() { CopyScript(); }</script>"
            For Each dr As DataRow In Passwordstate.ValidationScript.QueryValidationScript(Request.QueryString("ValidationScriptID")).Rows
                ScriptName.Text = dr("ScriptName")
                HiddenScript.Value = dr("Script")
            Next
            ' Only the boxes of the parameters that the script uses are shown.
            For Each Parameter As Object() In ScriptParameters()
                Parameter(1).Visible = HiddenScript.Value.IndexOf("$" & Parameter(0), StringComparison.OrdinalIgnoreCase) >= 0
            Next
            GenericField1Label.Text = "Generic Field 1:"
        End If
        editor.InnerText = HiddenScript.Value
    End Sub

    Protected Sub RunScriptButton_Click(sender As Object, e As EventArgs) Handles RunScriptButton.Click
        Results.Text = ""
        For Each HostName As String In If(Hosts.Text.Trim() = "", {""}, Hosts.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries))
            Using Shell As PowerShell = PowerShell.Create()
                Shell.AddScript(HiddenScript.Value).AddParameter("HostName", HostName.Trim())
                For Each Parameter As Object() In ScriptParameters()
                    Shell.AddParameter(Parameter(0), Parameter(2).Text)
                Next
                Try
                    For Each Output As PSObject In Shell.Invoke()
                        Results.Text &= Output.ToString() & vbCrLf
                    Next
                    For Each ScriptError As ErrorRecord In Shell.Streams.Error
                        Results.Text &= "Error: " & ScriptError.ToString() & vbCrLf
                    Next
                Catch ex As Exception
                    Results.Text &= "Error: " & ex.Message & vbCrLf
                End Try
            End Using
        Next
    End Sub

    Protected Sub ClearResultsButton_Click(sender As Object, e As EventArgs) Handles ClearResultsButton.Click
        Results.Text = "Waiting for script to be run..."
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Passwordstate.ValidationScript.UpdateValidationScript(Request.QueryString("ValidationScriptID"), HiddenScript.Value)
        RadAjaxManager1.Alert("The script '" & ScriptName.Text & "' has been saved.")
    End Sub

End Class
