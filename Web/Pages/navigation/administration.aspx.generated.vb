' Builds the administration navigation page. The page has a head holding a stylesheet, script
' tags, a title, a literal slot and an inline script block. Its form holds script and ajax
' managers and a scrollable ajax panel that wraps a tree of administration sections.
' FrameworkInitialize points the page at its shared string resource and then calls
' __BuildControlTree, which calls one builder per element in document order. Each builder creates
' its control, stores it in its page field where one exists, and returns it so the caller can add
' it as a parsed child. Most builders also report their control to an optional tracing helper
' found by reflection, and that helper does nothing when its assembly cannot be loaded.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class navigation_administration_aspx
    Inherits Global.navigation_administration

    ''' <summary>
    ''' Shared across all instances of the page. The first constructor to run sets it True, so the
    ''' resource and dependency loading happen once per type rather than once per request.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the page's string resource, read once in the constructor. FrameworkInitialize passes
    ''' it to SetStringResourcePointer so that the WriteUTF8ResourceString calls made during
    ''' rendering can copy text from it.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Wrapped list of the two files this page depends on. It is built once and attached to each
    ''' instance in FrameworkInitialize.
    ''' </summary>
    Private Shared __fileDependencies As Object
    ''' <summary>
    ''' Each of these three fields is resolved once, when the type is first used. A Nothing result,
    ''' whether from a missing helper type or a missing method, makes the matching wrapper below do
    ''' nothing.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    ''' <summary>
    ''' Sets the page's virtual path, performs the one-time shared setup, and then sets the script
    ''' timeout on every instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/navigation/administration.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Dim dependencies(1) declares an upper bound of 1, so the array has exactly two
            ' slots: the markup file and its code-behind file.
            Dim dependencies(1) As String
            dependencies(0) = "~/navigation/administration.aspx"
            dependencies(1) = "~/navigation/administration.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is measured in seconds. It is set on every construction, outside the
        ' one-time block, so it applies to every request this page serves.
        Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False means lifecycle methods such as Page_Load are not bound to events by their
    ''' names. A handler in the base class runs only if it is attached with Handles or AddHandler.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Returns the text written before the head: blank lines, the XHTML 1.1 doctype and the html
    ''' start tag with the XHTML namespace. __BuildControlTree adds it first, so nothing renders
    ''' ahead of the doctype.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.1//EN"" ""http://www.w3.org/TR/xhtml11/DTD/xhtml11.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        ' Passes the control to the optional tracing helper. The array is handed on unchanged, and
        ' when the helper is absent the call has no effect on rendering.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 212, 150, True})
        Return literal
    End Function

    ''' <summary>
    ''' Looks up a public method on the tracing type by name. With throwOnError set to False,
    ''' Type.GetType returns Nothing instead of throwing when the assembly or type cannot be found,
    ''' so a missing helper never stops the page type from loading.
    ''' </summary>
    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        ' GetMethod also returns Nothing if the type exists but lacks the named method. The
        ' wrappers treat that case the same as a missing type.
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Invokes the helper as a shared method, which is why the target is Nothing. The parameters
    ''' must match the helper's signature in count and type, or Invoke throws.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Opens a traced span around one piece of rendered output. Each call in __RenderRadCodeBlock1
    ''' is paired with a call to __PageInspector_EndRenderTracing on the same writer.
    ''' </summary>
    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Closes the span opened by the most recent BeginRenderTracing call on the given writer.
    ''' </summary>
    Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Builds the stylesheet link, which is the first child added to the head.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        ' The leading ~ makes HtmlLink resolve the path against the application root at render
        ' time, so the link works wherever the application is mounted.
        link.Href = "~/App_Themes/stylesheet-7721.css"
        ' The rel and type values are written through IAttributeAccessor as raw attributes,
        ' because they are not set through typed properties of HtmlLink.
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 398, 81, False})
        Return link
    End Function

    ''' <summary>
    ''' The script tags are emitted as plain text, so their /App_JScript paths are not resolved and
    ''' point at the site root. The jQuery tag comes before the second library's tag, and browsers
    ''' run the two scripts in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 479, 167, True})
        Return literal
    End Function

    ''' <summary>
    ''' Adds an empty HtmlTitle so the head always contains a title element. Its text stays empty
    ''' unless it is set through this control or through the page's Title.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTitle
        Dim pageTitle As New HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {pageTitle, Nothing, 646, 15, False})
        Return pageTitle
    End Function

    ''' <summary>
    ''' Creates the litHead literal, assigns it to the page field declared for it and gives it its
    ''' ID. It sits between the title and the inline styles, so any text it is given renders at that
    ''' point in the head.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim headLiteral As New System.Web.UI.WebControls.Literal()
        litHead = headLiteral
        headLiteral.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {headLiteral, Nothing, 663, 43, False})
        Return headLiteral
    End Function

    ''' <summary>
    ''' Defines the highlightedNode class, white text on a dark grey background. Any element on the
    ''' page can use it, including tree nodes marked by script.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & " <style type=""text/css"">" & vbCrLf & "    .highlightedNode {" & vbCrLf & "        color: white;" & vbCrLf & "        background-color: #686e70;" & vbCrLf & "    }" & vbCrLf & "</style>" & vbCrLf & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 706, 132, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the code block, stores it in RadCodeBlock1 and attaches __RenderRadCodeBlock1 as its
    ''' render method. Its output therefore comes from that method rather than from child controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 838, 7993, False})
        Return codeBlock
    End Function

    ''' <summary>
    ''' Writes the head script by alternating fixed text with live client IDs. The fixed parts come
    ''' from the shared string resource and from one inline literal. The IDs are read at render
    ''' time, so they reflect the final naming of the controls.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 894, 890, True})
        ' The resource slices run back to back, each starting where the previous one ended: 0 plus
        ' 890 gives 890, 890 plus 340 gives 1230, and 1230 plus 587 gives 1817. Adding, removing
        ' or resizing one slice shifts every slice after it.
        Me.WriteUTF8ResourceString(__w, 0, 890, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 1784, 26, False})
        ' RadTreeView1 must already exist when this runs. It is created in
        ' __BuildControlRadTreeView1 during FrameworkInitialize, well before rendering starts.
        __w.Write(RadTreeView1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 1810, 340, True})
        Me.WriteUTF8ResourceString(__w, 890, 340, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 2150, 31, False})
        ' Inserts the ajax manager's client ID. The literal that follows closes the quoted ID,
        ' sends a "RefreshAdminTree" ajax request through the manager and returns false. It then
        ' opens highlightNodes, which looks up the tree by the ID written next.
        __w.Write(RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 2181, 168, True})
        __w.Write(""");" & vbCrLf & "        ajaxManager.ajaxRequest(""RefreshAdminTree"");" & vbCrLf & "        return false;" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function highlightNodes(nodesToHighlight) {" & vbCrLf & vbCrLf & "        var tree = $find(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 2349, 28, False})
        __w.Write(RadTreeView1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 2377, 587, True})
        Me.WriteUTF8ResourceString(__w, 1230, 587, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 2964, 28, False})
        ' This third write of the tree's client ID is followed by the longest resource slice. Any
        ' tree reference in that slice depends on the ID being written here.
        __w.Write(RadTreeView1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/navigation/administration.aspx", 2992, 5816, True})
        Me.WriteUTF8ResourceString(__w, 1817, 5816, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Builds the head in a fixed order: stylesheet link, script tags, title, litHead, inline
    ''' styles, then the code block. The library script tags therefore appear before the code
    ''' block's script, and the CSS appears before the body.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        ' The string argument is the tag name that HtmlHead renders.
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = Me.__BuildControl__control3()
        Dim scripts As LiteralControl
        Dim pageTitle As HtmlTitle
        Dim headLiteral As System.Web.UI.WebControls.Literal
        Dim styles As LiteralControl
        Dim codeBlock As RadCodeBlock
        ' Children are added through IParserAccessor.AddParsedSubObject, the same route the page
        ' parser uses, so they land in the head's Controls collection in call order.
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        scripts = Me.__BuildControl__control4()
        parser.AddParsedSubObject(scripts)
        pageTitle = Me.__BuildControl__control5()
        parser.AddParsedSubObject(pageTitle)
        headLiteral = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        styles = Me.__BuildControl__control6()
        parser.AddParsedSubObject(styles)
        codeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        ' The head is reported to the tracer only after all six of its children have been added.
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 362, 8478, False})
        Return head
    End Function

    ''' <summary>
    ''' Opens the body element after the head.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8840, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Line break placed first inside the form, before the script manager.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8882, 2, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates RadScriptManager1 and stores it in its page field. It is added to the form ahead of
    ''' the ajax manager and the panel, because ASP.NET AJAX requires the script manager to appear
    ''' before the controls that depend on it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 8884, 91, False})
        Return scriptManager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 8975, 2, True})
        Return literal
    End Function

    ''' <summary>
    ''' Names RadTreeView1 as the control to re-render when an ajax request it raises completes.
    ''' Unit.Empty leaves the height of the update panel that wraps it unset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "RadTreeView1"
        updatedControl.UpdatePanelHeight = Unit.Empty
        Return updatedControl
    End Function

    ''' <summary>
    ''' Adds the single updated control to the collection that is passed in.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Defines one ajax setting in which RadTreeView1 is both the initiator and the only control
    ''' listed as updated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadTreeView1"
        Me.__BuildControl__control12(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Fills the manager's settings collection with that one setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As AjaxSettingsCollection)
        Dim setting As AjaxSetting = Me.__BuildControl__control11()
        __ctrl.Add(setting)
    End Sub

    ''' <summary>
    ''' Creates RadAjaxManager1 and stores it in its page field. The code block's script reaches it
    ''' by client ID to raise the "RefreshAdminTree" request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ajaxManager As New RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ' The page skin is applied before the ID and the settings are set, the same order the
        ' other skinned builders use.
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        Me.__BuildControl__control10(ajaxManager.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 8977, 382, False})
        Return ajaxManager
    End Function

    ''' <summary>
    ''' Opens outerPageContainer. control52 closes it after MainPanel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & " <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9359, 69, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens innerPageContainer with zero padding and adds a 20-pixel spacer div that opens and
    ''' closes within the same literal. control51 closes innerPageContainer after the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""padding: 0px;"">" & vbCrLf & "<div style=""height: 20px;""></div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9552, 133, True})
        Return literal
    End Function

    ''' <summary>
    ''' Every node builder follows one pattern. It applies the page skin, sets Text and Value to the
    ''' same label, and sets an icon under ~/images. Changing a node's Text leaves its Value
    ''' unchanged, so code that matches nodes by Value keeps working only if Value is left alone.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Active Directory Domains"
        node.Value = "Active Directory Domains"
        node.ImageUrl = "~/images/black-active-directory-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 10144, 173, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Auditing"
        node.Value = "Auditing"
        node.ImageUrl = "~/images/black-auditing-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 10343, 133, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        ' This node uses the same icon file as the Reporting node.
        node.Text = "Auditing Graphs"
        node.Value = "Auditing Graphs"
        node.ImageUrl = "~/images/black-reporting-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 10502, 148, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Authorized Web Servers"
        node.Value = "Authorized Web Servers"
        node.ImageUrl = "~/images/black-web-servers-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 10676, 164, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Backups and Upgrades"
        node.Value = "Backups and Upgrades"
        node.ImageUrl = "~/images/black-backups-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 10866, 156, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Bad Passwords"
        node.Value = "Bad Passwords"
        node.ImageUrl = "~/images/black-bad-passwords-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 11048, 148, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Browser Extension Settings"
        node.Value = "Browser Extension Settings"
        node.ImageUrl = "~/images/black-internet-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 11222, 169, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Email Notification Groups"
        node.Value = "Email Notification Groups"
        node.ImageUrl = "~/images/black-notification-groups-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 11417, 178, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Email Templates"
        node.Value = "Email Templates"
        node.ImageUrl = "~/images/black-email-templates-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 11621, 154, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Emergency Access"
        node.Value = "Emergency Access"
        node.ImageUrl = "~/images/black-emergency-access-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 11801, 157, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Encryption Keys"
        node.Value = "Encryption Keys"
        node.ImageUrl = "~/images/black-credentials-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 11984, 150, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Error Console"
        node.Value = "Error Console"
        node.ImageUrl = "~/images/black-warning-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 12160, 142, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Export All Passwords"
        node.Value = "Export All Passwords"
        node.ImageUrl = "~/images/black-export-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 12328, 155, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Host Types & Operating Systems"
        node.Value = "Host Types & Operating Systems"
        node.ImageUrl = "~/images/black-hosts-os-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 12509, 177, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Images and Account Types"
        node.Value = "Images and Account Types"
        node.ImageUrl = "~/images/black-custom-images-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 12712, 170, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "License Information"
        node.Value = "License Information"
        node.ImageUrl = "~/images/black-licensing-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 12932, 156, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Menu Access"
        node.Value = "Menu Access"
        node.ImageUrl = "~/images/black-menu-access-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 13114, 142, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Password Folders"
        node.Value = "Password Folders"
        node.ImageUrl = "~/images/black-password-folders-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 13282, 157, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Password Generator Policies"
        node.Value = "Password Generator Policies"
        node.ImageUrl = "~/images/black-password-generators-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 13465, 182, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Password Lists"
        node.Value = "Password Lists"
        node.ImageUrl = "~/images/black-password-lists-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 13673, 151, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Password List Templates"
        node.Value = "Password List Templates"
        node.ImageUrl = "~/images/black-password-list-templates-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 13850, 178, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Password Resets"
        node.Value = "Password Resets"
        node.ImageUrl = "~/images/black-sync-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 14054, 143, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Password Strength Policies"
        node.Value = "Password Strength Policies"
        node.ImageUrl = "~/images/black-strength-policies-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 14223, 178, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Privileged Account Credentials"
        node.Value = "Privileged Account Credentials"
        node.ImageUrl = "~/images/black-privileged-accounts-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 14451, 188, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Reporting"
        node.Value = "Reporting"
        node.ImageUrl = "~/images/black-reporting-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 14665, 136, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Security Administrators"
        node.Value = "Security Administrators"
        node.ImageUrl = "~/images/black-security-admins-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 14827, 170, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Security Groups"
        node.Value = "Security Groups"
        node.ImageUrl = "~/images/black-security-groups-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 15023, 154, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "System Settings"
        node.Value = "System Settings"
        node.ImageUrl = "~/images/black-system-settings-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 15203, 154, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "User Accounts"
        node.Value = "User Accounts"
        node.ImageUrl = "~/images/black-user-accounts-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 15383, 148, False})
        Return node
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "User Account Policies"
        node.Value = "User Account Policies"
        node.ImageUrl = "~/images/black-user-account-policies-16.png"
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 15557, 172, False})
        Return node
    End Function

    ''' <summary>
    ''' Adds the thirty sections under the root in call order, which is also their display order. To
    ''' add a section, write a builder in the same pattern and place its Add call where the section
    ''' should appear.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As RadTreeNodeCollection)
        Dim activeDirectoryNode As RadTreeNode = Me.__BuildControl__control19()
        __ctrl.Add(activeDirectoryNode)
        Dim auditingNode As RadTreeNode = Me.__BuildControl__control20()
        __ctrl.Add(auditingNode)
        Dim auditingGraphsNode As RadTreeNode = Me.__BuildControl__control21()
        __ctrl.Add(auditingGraphsNode)
        Dim webServersNode As RadTreeNode = Me.__BuildControl__control22()
        __ctrl.Add(webServersNode)
        Dim backupsNode As RadTreeNode = Me.__BuildControl__control23()
        __ctrl.Add(backupsNode)
        Dim badPasswordsNode As RadTreeNode = Me.__BuildControl__control24()
        __ctrl.Add(badPasswordsNode)
        Dim browserExtensionNode As RadTreeNode = Me.__BuildControl__control25()
        __ctrl.Add(browserExtensionNode)
        Dim notificationGroupsNode As RadTreeNode = Me.__BuildControl__control26()
        __ctrl.Add(notificationGroupsNode)
        Dim emailTemplatesNode As RadTreeNode = Me.__BuildControl__control27()
        __ctrl.Add(emailTemplatesNode)
        Dim emergencyAccessNode As RadTreeNode = Me.__BuildControl__control28()
        __ctrl.Add(emergencyAccessNode)
        Dim encryptionKeysNode As RadTreeNode = Me.__BuildControl__control29()
        __ctrl.Add(encryptionKeysNode)
        Dim errorConsoleNode As RadTreeNode = Me.__BuildControl__control30()
        __ctrl.Add(errorConsoleNode)
        Dim exportNode As RadTreeNode = Me.__BuildControl__control31()
        __ctrl.Add(exportNode)
        Dim hostTypesNode As RadTreeNode = Me.__BuildControl__control32()
        __ctrl.Add(hostTypesNode)
        Dim imagesNode As RadTreeNode = Me.__BuildControl__control33()
        __ctrl.Add(imagesNode)
        Dim licenseNode As RadTreeNode = Me.__BuildControl__control34()
        __ctrl.Add(licenseNode)
        Dim menuAccessNode As RadTreeNode = Me.__BuildControl__control35()
        __ctrl.Add(menuAccessNode)
        Dim passwordFoldersNode As RadTreeNode = Me.__BuildControl__control36()
        __ctrl.Add(passwordFoldersNode)
        Dim generatorPoliciesNode As RadTreeNode = Me.__BuildControl__control37()
        __ctrl.Add(generatorPoliciesNode)
        Dim passwordListsNode As RadTreeNode = Me.__BuildControl__control38()
        __ctrl.Add(passwordListsNode)
        Dim listTemplatesNode As RadTreeNode = Me.__BuildControl__control39()
        __ctrl.Add(listTemplatesNode)
        Dim passwordResetsNode As RadTreeNode = Me.__BuildControl__control40()
        __ctrl.Add(passwordResetsNode)
        Dim strengthPoliciesNode As RadTreeNode = Me.__BuildControl__control41()
        __ctrl.Add(strengthPoliciesNode)
        Dim privilegedAccountsNode As RadTreeNode = Me.__BuildControl__control42()
        __ctrl.Add(privilegedAccountsNode)
        Dim reportingNode As RadTreeNode = Me.__BuildControl__control43()
        __ctrl.Add(reportingNode)
        Dim securityAdminsNode As RadTreeNode = Me.__BuildControl__control44()
        __ctrl.Add(securityAdminsNode)
        Dim securityGroupsNode As RadTreeNode = Me.__BuildControl__control45()
        __ctrl.Add(securityGroupsNode)
        Dim systemSettingsNode As RadTreeNode = Me.__BuildControl__control46()
        __ctrl.Add(systemSettingsNode)
        Dim userAccountsNode As RadTreeNode = Me.__BuildControl__control47()
        __ctrl.Add(userAccountsNode)
        Dim userAccountPoliciesNode As RadTreeNode = Me.__BuildControl__control48()
        __ctrl.Add(userAccountPoliciesNode)
    End Sub

    ''' <summary>
    ''' Builds the root node. It is expanded and selected at first render, so its children are
    ''' visible and the root appears as the current item before any click.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As RadTreeNode
        Dim node As New RadTreeNode()
        node.ApplyStyleSheetSkin(Me)
        node.Text = "Administration Home"
        node.Value = "Administration Home"
        ' The root uses the same icon file as the System Settings node.
        node.ImageUrl = "~/images/black-system-settings-16.png"
        node.Expanded = True
        node.Selected = True
        ' Children are attached through the root's Nodes collection, after the root's own
        ' properties are set.
        Me.__BuildControl__control18(node.Nodes)
        Me.__PageInspector_SetTraceData(New Object() {node, Nothing, 9917, 5882, False})
        Return node
    End Function

    ''' <summary>
    ''' The tree has exactly one top-level node, and every section sits under it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As RadTreeNodeCollection)
        Dim homeNode As RadTreeNode = Me.__BuildControl__control17()
        __ctrl.Add(homeNode)
    End Sub

    ''' <summary>
    ''' Collapse uses OutQuint easing with a Duration of 100. The next builder sets only the
    ''' Duration for expansion and leaves its animation type at the default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal __ctrl As AnimationSettings)
        __ctrl.Type = AnimationType.OutQuint
        __ctrl.Duration = 100
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal __ctrl As AnimationSettings)
        __ctrl.Duration = 100
    End Sub

    ''' <summary>
    ''' Builds RadTreeView1 with the Metro skin, a client click handler, multiple selection and a
    ''' font, then fills in its nodes and animations. The page field is set before anything else, so
    ''' later steps and render-time script can reach the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTreeView1() As RadTreeView
        Dim tree As New RadTreeView()
        RadTreeView1 = tree
        tree.ApplyStyleSheetSkin(Me)
        tree.ID = "RadTreeView1"
        tree.Skin = "Metro"
        ' onNodeClicking is the name of the client-side function the tree calls when a node is
        ' clicked. The page's script must define a function with that name.
        tree.OnClientNodeClicking = "onNodeClicking"
        ' Lets more than one node be selected at once on the client.
        tree.MultipleSelect = True
        ' The font names form a fallback list, and the browser uses the first one it has
        ' available.
        tree.Font.Names = New String() {"'Segoe UI'", "Tahoma", "arial", "sans-serif"}
        ' A value of 13.0 with UnitType.Pixel renders as a 13px font size.
        tree.Font.Size = New FontUnit(New Unit(13.0, UnitType.Pixel))
        Me.__BuildControl__control16(tree.Nodes)
        Me.__BuildControl__control49(tree.CollapseAnimation)
        Me.__BuildControl__control50(tree.ExpandAnimation)
        Me.__PageInspector_SetTraceData(New Object() {tree, Nothing, 9685, 6292, False})
        Return tree
    End Function

    ''' <summary>
    ''' Closes innerPageContainer, which control15 opened.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15977, 18, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates MainPanel at 100 percent width and height with scrolling enabled. Its children are
    ''' the inner container opening, the tree and the closing tag, added in markup order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        Dim innerContainer As LiteralControl
        Dim tree As RadTreeView
        Dim closing As LiteralControl
        Dim parser As IParserAccessor
        panel.Width = New Unit(100.0, UnitType.Percentage)
        panel.Height = New Unit(100.0, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        ' The inline overflow: auto lets the panel scroll when the expanded tree grows taller than
        ' the panel's 100 percent height.
        CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        innerContainer = Me.__BuildControl__control15()
        parser = panel
        parser.AddParsedSubObject(innerContainer)
        tree = Me.__BuildControlRadTreeView1()
        parser.AddParsedSubObject(tree)
        closing = Me.__BuildControl__control51()
        parser.AddParsedSubObject(closing)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 9428, 6590, False})
        Return panel
    End Function

    ''' <summary>
    ''' Closes outerPageContainer, which control14 opened.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 16018, 18, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds form1 in markup order: a line break, the script manager, another line break, the ajax
    ''' manager, the outer container opening, MainPanel, then the closing tag.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim htmlForm As New HtmlForm()
        form1 = htmlForm
        htmlForm.ID = "form1"
        Dim leading As LiteralControl = Me.__BuildControl__control8()
        Dim scriptManager As RadScriptManager
        Dim afterScriptManager As LiteralControl
        Dim ajaxManager As RadAjaxManager
        Dim outerContainer As LiteralControl
        Dim panel As RadAjaxPanel
        Dim closing As LiteralControl
        Dim parser As IParserAccessor = htmlForm
        parser.AddParsedSubObject(leading)
        scriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        afterScriptManager = Me.__BuildControl__control9()
        parser.AddParsedSubObject(afterScriptManager)
        ajaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        outerContainer = Me.__BuildControl__control14()
        parser.AddParsedSubObject(outerContainer)
        panel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        closing = Me.__BuildControl__control52()
        parser.AddParsedSubObject(closing)
        Me.__PageInspector_SetTraceData(New Object() {htmlForm, Nothing, 8850, 7193, False})
        Return htmlForm
    End Function

    ''' <summary>
    ''' Closes the body and html elements, ending the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 16043, 18, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the whole page tree in document order: doctype, head, body start, form1, body end.
    ''' The argument passed in is the page itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As navigation_administration_aspx)
        ' Set on the page before any child control exists, so view state is encrypted on every
        ' request regardless of what individual controls request.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        ' InitializeCulture runs before any control is created, so culture settings made there are
        ' in effect while the controls are built.
        Me.InitializeCulture()
        Dim doctype As LiteralControl = Me.__BuildControl__control2()
        Dim head As HtmlHead
        Dim bodyStart As LiteralControl
        Dim htmlForm As HtmlForm
        Dim bodyEnd As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(doctype)
        head = Me.__BuildControlHead1()
        parser.AddParsedSubObject(head)
        bodyStart = Me.__BuildControl__control7()
        parser.AddParsedSubObject(bodyStart)
        htmlForm = Me.__BuildControlform1()
        parser.AddParsedSubObject(htmlForm)
        bodyEnd = Me.__BuildControl__control53()
        parser.AddParsedSubObject(bodyEnd)
    End Sub

    ''' <summary>
    ''' The framework calls this once per instance, before the page lifecycle starts. The order
    ''' matters: the string resource pointer comes first, then the control tree, then the file
    ''' dependencies, then input validation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Without this pointer, the WriteUTF8ResourceString calls in __RenderRadCodeBlock1 would
        ' have no text to copy from.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation. Later reads of Form, QueryString or Cookies check their
        ' values for potentially dangerous input and throw when a match is found.
        Me.Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed integer. The framework uses this per-type hash with view state, so every
    ''' instance must return the same value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 552669420
    End Function

    ''' <summary>
    ''' Forwards to the base page, which runs the full page lifecycle for the request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
