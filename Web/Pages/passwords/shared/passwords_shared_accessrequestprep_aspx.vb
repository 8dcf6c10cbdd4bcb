Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls


Namespace ASP

    ''' <summary>
    ''' Page type that builds the control tree for the markup and inherits the code-behind class, so
    ''' the base Page_Load handler runs for each request.
    ''' </summary>
    <CompilerGlobalScope()>
    Public Class passwords_shared_accessrequestprep_aspx
        Inherits Global.passwords_shared_accessrequestprep

        ''' <summary>
        ''' These shared flags are filled by the first constructor call and reused by every later
        ''' instance of the page.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' The two dependencies listed are the markup file and its code-behind file.
            Me.AppRelativeVirtualPath = "~/passwords/shared/accessrequestprep.aspx"
            If Not __initialized Then
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/passwords/shared/accessrequestprep.aspx"
                dependencies(1) = "~/passwords/shared/accessrequestprep.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds; this large value is set on every construction.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops ASP.NET from wiring handlers by method name; Page_Load still runs
        ''' because it is attached with Handles Me.Load.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim ctrl As HtmlTitle = New HtmlTitle()
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As Literal = New Literal()
            ' Assigning the field lets Page_Load write the CSS into this literal.
            litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlHead
            ' The title is added before litHead, so the styling renders after the title element
            ' inside head.
            Dim ctrl As HtmlHead = New HtmlHead("head")
            Dim title As HtmlTitle = __BuildControl__control4()
            Dim literal As Literal
            Dim accessor As IParserAccessor = ctrl
            accessor.AddParsedSubObject(title)
            literal = __BuildControllitHead()
            accessor.AddParsedSubObject(literal)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            ' The form holds only an empty div, because the page does its work in Page_Load and
            ' normally redirects.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    " & vbCrLf & "    </div>" & vbCrLf & "    ")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As HtmlForm = New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim content As LiteralControl = __BuildControl__control6()
            Dim accessor As IParserAccessor = ctrl
            accessor.AddParsedSubObject(content)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_accessrequestprep_aspx)
            ' View state for this page is always encrypted.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim header As LiteralControl = __BuildControl__control2()
            Dim head As HtmlHead
            Dim bodyStart As LiteralControl
            Dim form As HtmlForm
            Dim footer As LiteralControl
            Dim accessor As IParserAccessor = __ctrl
            ' Children are added in render order: doctype and html tag, head, body start, form,
            ' then closing body and html tags.
            accessor.AddParsedSubObject(header)
            head = __BuildControl__control3()
            accessor.AddParsedSubObject(head)
            bodyStart = __BuildControl__control5()
            accessor.AddParsedSubObject(bodyStart)
            form = __BuildControlform1()
            accessor.AddParsedSubObject(form)
            footer = __BuildControl__control7()
            accessor.AddParsedSubObject(footer)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The tree is built before the file dependencies are attached and input validation is
            ' enabled.
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' This marks the request collections for validation, so potentially dangerous input in
            ' values such as the query string raises an error when Page_Load reads them.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed number that ASP.NET uses to identify this page type.
            Return -1720629297
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
