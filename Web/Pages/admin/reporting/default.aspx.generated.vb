Imports System.Reflection
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class admin_reporting_default_aspx
    Inherits Global.admin_reporting_default

    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object
    Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/reporting/Default.aspx"
        If Not __initialized Then
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/admin/reporting/Default.aspx"
            dependencies(1) = "~/admin/reporting/default.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
        Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
    End Function

    Private Sub __PageInspector_SetTraceData(parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 203, 68, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 307, 81, False})
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 388, 171, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        Dim title As New HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 559, 15, False})
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim headLiteral As New Literal()
        litHead = headLiteral
        headLiteral.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 576, 43, False})
        Return headLiteral
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "    <style type=""text/css"">" & vbCrLf &
            "        .style7" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 22px;" & vbCrLf &
            "        }" & vbCrLf &
            "    </style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 619, 110, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = __BuildControl__control3()
        Dim scripts As LiteralControl
        Dim title As HtmlTitle
        Dim headLiteral As Literal
        Dim style As LiteralControl
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        scripts = __BuildControl__control4()
        parser.AddParsedSubObject(scripts)
        title = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        style = __BuildControl__control6()
        parser.AddParsedSubObject(style)
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 271, 465, False})
        Return head
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 736, 14, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 782, 7, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        scriptManager.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 789, 126, False})
        Return scriptManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "      ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 915, 8, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(clientEvents As AjaxClientEvents)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ajaxManager As New RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control10(ajaxManager.ClientEvents)
        Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 923, 191, False})
        Return ajaxManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1114, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "<script type=""text/javascript"" language=""javascript"">" & vbCrLf &
            "    function showHideReportDescription() {" & vbCrLf &
            "        var SelectedReport = """"" & vbCrLf &
            "        var strReportDescription = '';" & vbCrLf &
            vbCrLf &
            "        var radio = document.getElementsByName(""RadioButtonList1"");" & vbCrLf &
            vbCrLf &
            "        for (var i = 0; i < radio.length; i++) {" & vbCrLf &
            "            if (radio[i].checked) {" & vbCrLf &
            "                SelectedReport = radio[i].value;" & vbCrLf &
            "            }" & vbCrLf &
            "        }" & vbCrLf &
            "        " & vbCrLf &
            "        switch(SelectedReport)" & vbCrLf &
            "        {" & vbCrLf &
            vbCrLf &
            "            case ""Audit Records - General"":" & vbCrLf &
            "                strReportDescription = ""'Auditing Records - General' exports a sorted list of all general audit records, not specific to Passwords or Password Lists. Please note this could be a large CSV file, so may take some time to generate.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            "            case ""Audit Records - Passwords"":" & vbCrLf &
            "                strReportDescription = ""'Auditing Records - Passwords' exports a sorted list of all audit records specific to Passwords and Password Lists. Please note this could be a large CSV file, so may take some time to generate.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            vbCrLf &
            "            case ""Password List Permissions"":" & vbCrLf &
            "                strReportDescription = ""'Password List Permissions' exports a sorted list of permissions for all Password Lists, and any permissions applied to individual passwords.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""If 'Title' is specified, then the permissions relate to an individual password.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            "            case ""Password Last Updated Report"":" & vbCrLf &
            "                strReportDescription = ""'Password Last Updated Report' exports a list of records which shows the date when the value of the password field was last updated (excludes Private Password Lists).<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""<strong>Note: </strong>If the LastUpdated field is blank in this report, that means the password has never been updated since it was first added into Passwordstate.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""<strong>Note: </strong>The value of the passwords are not visible in this report.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            "            case ""Password Reuse Report"":" & vbCrLf &
            "                strReportDescription = ""'Password Reuse Report' exports a list of records where the same password have been used more than once.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""As reusing passwords is not best practice, this report lets you identify any records which should have their passwords updated.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""<strong>Note: 1 </strong>Please be aware of the Linked Password column, as any linked passwords will show as duplicated password values.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""<strong>Note: 2 </strong>The Duplication IDs column shows which records have the duplicated passwords - the same ID value here means any records with this ID are using the same password value.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            "            case ""Aged Password Report"":" & vbCrLf &
            "                strReportDescription = ""'Aged Password Report' exports a list of each individual password record, showing the last time any activity occurred for each record (excludes Private Password Lists).<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""This can be useful in determining which passwords haven't been used in a while, and can possibly be deleted.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            "            case ""Enumerated Password Permissions"":" & vbCrLf &
            "                strReportDescription = ""'Enumerated Password Permissions' exports a sorted list of permissions for every individual password recorded in Passwordstate (excluding Private Password Lists).<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""It will show permissions based on users, and will enumerate any Security Groups into User Account details.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            "            case ""Password Strength Compliance Report"":" & vbCrLf &
            "                strReportDescription = ""'Password Strength Compliance Report' exports a sorted list of all Password Lists, the strength of each password, and whether or not the Password Strength is compliant or not.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""Please note the actual passwords are not visible with this report.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""<strong>Note:</strong> If you have a lot of passwords, this report may take some time to generate as it needs to check against each of the 'Bad Password' records as well.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            "            case ""Security Administrators"":" & vbCrLf &
            "                strReportDescription = ""'Security Administrators' exports a list of all Security Administrators in Passwordstate, what their roles are, and if access is provided via their User Account or Security Group.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            "            case ""Security Group Membership"":" & vbCrLf &
            "                strReportDescription = ""'Security Group Membership' exports a sorted list of Security Groups within Passwordstate, and their User Accounts membership.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            vbCrLf &
            vbCrLf &
            "            case ""User Accounts"":" & vbCrLf &
            "                strReportDescription = ""'User Accounts' exports a sorted list of User Accounts within Passwordstate.<br /><br />"";" & vbCrLf &
            "                strReportDescription += ""File Format: csv""" & vbCrLf &
            "                break;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        document.getElementById(""ReportDescription"").innerHTML = strReportDescription;" & vbCrLf &
            vbCrLf &
            "        return false;" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    function ShowReportLoading() {" & vbCrLf &
            "        var URL = '';" & vbCrLf &
            "        var SelectedReport = '';" & vbCrLf &
            "        var strReportDescription = '';" & vbCrLf &
            vbCrLf &
            "        var radio = document.getElementsByName(""RadioButtonList1"");" & vbCrLf &
            vbCrLf &
            "        for (var i = 0; i < radio.length; i++) {" & vbCrLf &
            "            if (radio[i].checked) {" & vbCrLf &
            "                SelectedReport = radio[i].value;" & vbCrLf &
            "            }" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        if (SelectedReport != '') {" & vbCrLf &
            "            URL = '/reportloading.aspx';" & vbCrLf &
            "            top.openMyRadWindow(URL, '320', '110'); " & vbCrLf &
            "            return true;" & vbCrLf &
            "        }" & vbCrLf &
            "        else" & vbCrLf &
            "            return false;" & vbCrLf &
            "    }" & vbCrLf &
            "</script>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1176, 6769, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        Dim script As LiteralControl = __BuildControl__control12()
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(script)
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 1120, 6848, False})
        Return codeBlock
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf &
            "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
            "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
            "         <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 7968, 251, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Image2 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image2"
        image.ImageUrl = "~/images/black-reporting-16.png"
        image.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 8219, 105, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Reporting</div> " & vbCrLf &
            "    <div class=""line"" style=""width: 140px;""></div>  " & vbCrLf &
            "        <table>" & vbCrLf &
            "             <tr>" & vbCrLf &
            "                <td>To view details of a report, select it from the list below, and click on the 'Run Report' button to execute.<br /><br />" & vbCrLf &
            "                    <strong>Note: </strong> These reports can also be scheduled from the 'Reports -> Scheduled Reports' menu - if you've been given access to this menu.<br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8324, 452, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8830, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Image1 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image1"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 8888, 99, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                        &nbsp;Please note certain reports are disabled on this screen as your account has not been granted the required Security Administrator role." & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8987, 220, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRoleRequired() As HtmlGenericControl
        Dim roleDiv As New HtmlGenericControl("div")
        RoleRequired = roleDiv
        roleDiv.ID = "RoleRequired"
        roleDiv.Visible = False
        Dim lineBreak As LiteralControl = __BuildControl__control15()
        Dim infoImage As Global.System.Web.UI.WebControls.Image
        Dim notice As LiteralControl
        Dim parser As IParserAccessor = roleDiv
        parser.AddParsedSubObject(lineBreak)
        infoImage = __BuildControlImage1()
        parser.AddParsedSubObject(infoImage)
        notice = __BuildControl__control16()
        parser.AddParsedSubObject(notice)
        Me.__PageInspector_SetTraceData(New Object() {roleDiv, Nothing, 8776, 437, False})
        Return roleDiv
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                </td>" & vbCrLf &
            "            </tr>" & vbCrLf &
            "            <tr>" & vbCrLf &
            "                <td>&nbsp;</td>" & vbCrLf &
            "            </tr>" & vbCrLf &
            "            <tr>" & vbCrLf &
            "                <td>" & vbCrLf &
            "                    <table style=""width:100%;"">" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td valign=""top"">" & vbCrLf &
            "                            <div id=""AvailableReports"">" & vbCrLf &
            "                <fieldset style=""width: 280px; height: 290px;"">" & vbCrLf &
            "                    <legend>Available Reports</legend>" & vbCrLf &
            "                    <div style=""padding: 5px;"">" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9213, 527, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As ListItem
        Dim item As New ListItem()
        item.Text = "Audit Records - General"
        item.Value = "Audit Records - General"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As ListItem
        Dim item As New ListItem()
        item.Text = "Audit Records - Passwords"
        item.Value = "Audit Records - Passwords"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As ListItem
        Dim item As New ListItem()
        item.Text = "Password List Permissions"
        item.Value = "Password List Permissions"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As ListItem
        Dim item As New ListItem()
        item.Text = "Password Last Updated Report"
        item.Value = "Password Last Updated Report"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As ListItem
        Dim item As New ListItem()
        item.Text = "Password Reuse Report"
        item.Value = "Password Reuse Report"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As ListItem
        Dim item As New ListItem()
        item.Text = "Aged Password Report"
        item.Value = "Aged Password Report"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As ListItem
        Dim item As New ListItem()
        item.Text = "Enumerated Password Permissions"
        item.Value = "Enumerated Password Permissions"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As ListItem
        Dim item As New ListItem()
        item.Text = "Password Strength Compliance Report"
        item.Value = "Password Strength Compliance Report"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As ListItem
        Dim item As New ListItem()
        item.Text = "Security Administrators"
        item.Value = "Security Administrators"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As ListItem
        Dim item As New ListItem()
        item.Text = "Security Group Membership"
        item.Value = "Security Group Membership"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As ListItem
        Dim item As New ListItem()
        item.Text = "User Accounts"
        item.Value = "User Accounts"
        CType(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(items As ListItemCollection)
        Dim auditGeneral As ListItem = __BuildControl__control19()
        items.Add(auditGeneral)
        Dim groupMembership, userAccounts As ListItem
        Dim auditPasswords As ListItem = __BuildControl__control20()
        items.Add(auditPasswords)
        Dim listPermissions As ListItem = __BuildControl__control21()
        items.Add(listPermissions)
        Dim lastUpdated As ListItem = __BuildControl__control22()
        items.Add(lastUpdated)
        Dim reuse As ListItem = __BuildControl__control23()
        items.Add(reuse)
        Dim aged As ListItem = __BuildControl__control24()
        items.Add(aged)
        Dim enumerated As ListItem = __BuildControl__control25()
        items.Add(enumerated)
        Dim strength As ListItem = __BuildControl__control26()
        items.Add(strength)
        Dim administrators As ListItem = __BuildControl__control27()
        items.Add(administrators)
        groupMembership = __BuildControl__control28()
        items.Add(groupMembership)
        userAccounts = __BuildControl__control29()
        items.Add(userAccounts)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonList1() As RadioButtonList
        Dim reportList As New RadioButtonList()
        RadioButtonList1 = reportList
        reportList.ApplyStyleSheetSkin(Me)
        reportList.ID = "RadioButtonList1"
        __BuildControl__control18(reportList.Items)
        Me.__PageInspector_SetTraceData(New Object() {reportList, Nothing, 9740, 1861, False})
        Return reportList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                    </div>" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                </fieldset>" & vbCrLf &
            "            </div>" & vbCrLf &
            "                </td>" & vbCrLf &
            "                <td class=""style7"">" & vbCrLf &
            "                    &nbsp;</td>" & vbCrLf &
            "                <td valign=""top"">" & vbCrLf &
            "                <div>" & vbCrLf &
            "                <fieldset style=""width:460px; min-height: 290px;"">" & vbCrLf &
            "                    <legend>Report Description</legend>" & vbCrLf &
            "                    <div id=""ReportDescription"" style=""padding: 10px 5px 10px 5px;"">" & vbCrLf &
            "                    Please select one of the available reports on the left, and click the 'Run Report' link below." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                </fieldset>" & vbCrLf &
            "            </div></td>" & vbCrLf &
            "            </tr>" & vbCrLf &
            "            </table>" & vbCrLf &
            "                </td>" & vbCrLf &
            "            </tr>" & vbCrLf &
            "             " & vbCrLf &
            "             <tr><td align=""right"" style=""padding-right: 5px; padding-top: 3px;"">" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11601, 926, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As LiteralControl
        Dim literal As New LiteralControl("Run Report")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12667, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRunReportButton() As LinkButton
        Dim button As New LinkButton()
        RunReportButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RunReportButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        button.OnClientClick = "return ShowReportLoading();"
        Dim caption As LiteralControl = __BuildControl__control31()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(caption)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 12527, 167, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "             </tr>" & vbCrLf &
            "        </table>" & vbCrLf &
            "        </div>" & vbCrLf &
            "        </div>" & vbCrLf &
            "        </div>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12694, 97, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim formStart As LiteralControl = __BuildControl__control8()
        Dim roleDiv As HtmlGenericControl
        Dim listStart As LiteralControl
        Dim reportList As RadioButtonList
        Dim listEnd As LiteralControl
        Dim runButton As LinkButton
        Dim formEnd As LiteralControl
        Dim scriptManager As RadScriptManager
        Dim afterScriptManager As LiteralControl
        Dim ajaxManager As RadAjaxManager
        Dim afterAjaxManager As LiteralControl
        Dim codeBlock As RadCodeBlock
        Dim containerStart As LiteralControl
        Dim titleImage As Global.System.Web.UI.WebControls.Image
        Dim introduction As LiteralControl
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(formStart)
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        afterScriptManager = __BuildControl__control9()
        parser.AddParsedSubObject(afterScriptManager)
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        afterAjaxManager = __BuildControl__control11()
        parser.AddParsedSubObject(afterAjaxManager)
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        containerStart = __BuildControl__control13()
        parser.AddParsedSubObject(containerStart)
        titleImage = __BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        introduction = __BuildControl__control14()
        parser.AddParsedSubObject(introduction)
        roleDiv = __BuildControlRoleRequired()
        parser.AddParsedSubObject(roleDiv)
        listStart = __BuildControl__control17()
        parser.AddParsedSubObject(listStart)
        reportList = __BuildControlRadioButtonList1()
        parser.AddParsedSubObject(reportList)
        listEnd = __BuildControl__control30()
        parser.AddParsedSubObject(listEnd)
        runButton = __BuildControlRunReportButton()
        parser.AddParsedSubObject(runButton)
        formEnd = __BuildControl__control32()
        parser.AddParsedSubObject(formEnd)
        Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 750, 12048, False})
        Return form
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 12798, 24, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ctrl As admin_reporting_default_aspx)
        ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim documentStart As LiteralControl = __BuildControl__control2()
        Dim head As HtmlHead
        Dim bodyStart As LiteralControl
        Dim form As HtmlForm
        Dim documentEnd As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(documentStart)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        bodyStart = __BuildControl__control7()
        parser.AddParsedSubObject(bodyStart)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        documentEnd = __BuildControl__control33()
        parser.AddParsedSubObject(documentEnd)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1831590641
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
