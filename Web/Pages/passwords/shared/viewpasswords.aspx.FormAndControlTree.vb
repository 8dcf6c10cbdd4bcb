' Builds the page's server control tree for each new page instance, turning the markup into a
' fixed hierarchy of literal text and server controls. FrameworkInitialize starts the chain.
' __BuildControlTree adds leading text, the head, form1 and the closing html tags to the page
' itself. __BuildControlform1 fills the form with the Telerik script manager, filter and Ajax
' manager, then the outerPageContainer div, which __BuildControlouterPageContainer fills with the
' Ajax panel, checkboxes, text boxes, link buttons and other controls. Each builder stores its
' control in a page field before adding children and returns that field, and the order of
' AddParsedSubObject calls is the order in which the controls render.
Option Strict Off
Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Creates the outerPageContainer div and gives it 113 children that strictly alternate: odd
    ''' positions (ctrl1, ctrl3, … ctrl113) are 57 literals and even positions are 56 server
    ''' controls. The container therefore starts and ends with literal text, and any server control
    ''' added here needs a literal on each side to keep the markup between controls in place.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlouterPageContainer() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __parser As Global.System.Web.UI.IParserAccessor

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' A generic control built with "div" renders as a div tag carrying whatever attributes are
        ' set on it below.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The field is set before any child builder runs, so code reading outerPageContainer
        ' during the nested builds already sees this div, and the function's result is later read
        ' back from this same field.
        Me.outerPageContainer = __ctrl

        ' Children go in through IParserAccessor.AddParsedSubObject on the div, which appends each
        ' one to its child controls in call order.
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The server ID lets code-behind and FindControl locate the div; class and style set
        ' through IAttributeAccessor are written out as plain HTML attributes, here making the div
        ' fill its parent's full width and height.
        __ctrl.ID = "outerPageContainer"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        ' Each literal comes from its own builder and carries the HTML text and whitespace that
        ' sits between two server controls in the markup, so output matches the page source
        ' layout.
        __ctrl1 = Me.__BuildControl__control122

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadAjaxPanel

        ' MainPanel, a RadAjaxPanel, is the first server control in the container, followed after
        ' another literal by RadCodeBlock4; each builds its own subtree before being attached
        ' here.
        __ctrl2 = Me.__BuildControlMainPanel

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control657

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadCodeBlock

        __ctrl4 = Me.__BuildControlRadCodeBlock4

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control658

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.CheckBox

        ' Eighteen CheckBox controls follow, one per name ending in _Visible: UserName,
        ' Description, GenericField1 through GenericField10, AccountType, URL, Password,
        ' PasswordStrength, ExpiryDate and Notes, each separated by a literal, in that order on
        ' the page.
        __ctrl6 = Me.__BuildControlUserName_Visible

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control659

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl8 = Me.__BuildControlDescription_Visible

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control660

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl10 = Me.__BuildControlGenericField1_Visible

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control661

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl12 = Me.__BuildControlGenericField2_Visible

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl

        __ctrl13 = Me.__BuildControl__control662

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl14 = Me.__BuildControlGenericField3_Visible

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl

        __ctrl15 = Me.__BuildControl__control663

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl16 = Me.__BuildControlGenericField4_Visible

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.LiteralControl

        __ctrl17 = Me.__BuildControl__control664

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl18 = Me.__BuildControlGenericField5_Visible

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Global.System.Web.UI.LiteralControl

        __ctrl19 = Me.__BuildControl__control665

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl20 = Me.__BuildControlGenericField6_Visible

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As Global.System.Web.UI.LiteralControl

        __ctrl21 = Me.__BuildControl__control666

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl22 = Me.__BuildControlGenericField7_Visible

        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As Global.System.Web.UI.LiteralControl

        __ctrl23 = Me.__BuildControl__control667

        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl24 = Me.__BuildControlGenericField8_Visible

        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As Global.System.Web.UI.LiteralControl

        __ctrl25 = Me.__BuildControl__control668

        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl26 = Me.__BuildControlGenericField9_Visible

        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As Global.System.Web.UI.LiteralControl

        __ctrl27 = Me.__BuildControl__control669

        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl28 = Me.__BuildControlGenericField10_Visible

        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As Global.System.Web.UI.LiteralControl

        __ctrl29 = Me.__BuildControl__control670

        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl30 = Me.__BuildControlAccountType_Visible

        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As Global.System.Web.UI.LiteralControl

        __ctrl31 = Me.__BuildControl__control671

        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl32 = Me.__BuildControlURL_Visible

        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As Global.System.Web.UI.LiteralControl

        __ctrl33 = Me.__BuildControl__control672

        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl34 = Me.__BuildControlPassword_Visible

        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As Global.System.Web.UI.LiteralControl

        __ctrl35 = Me.__BuildControl__control673

        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl36 = Me.__BuildControlPasswordStrength_Visible

        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As Global.System.Web.UI.LiteralControl

        __ctrl37 = Me.__BuildControl__control674

        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl38 = Me.__BuildControlExpiryDate_Visible

        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As Global.System.Web.UI.LiteralControl

        __ctrl39 = Me.__BuildControl__control675

        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As Global.System.Web.UI.WebControls.CheckBox

        __ctrl40 = Me.__BuildControlNotes_Visible

        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As Global.System.Web.UI.LiteralControl

        __ctrl41 = Me.__BuildControl__control676

        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As Global.System.Web.UI.WebControls.TextBox

        ' Ten TextBox controls follow, GenericField1_Label through GenericField10_Label in numeric
        ' order, each followed by its own literal.
        __ctrl42 = Me.__BuildControlGenericField1_Label

        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As Global.System.Web.UI.LiteralControl

        __ctrl43 = Me.__BuildControl__control677

        __parser.AddParsedSubObject(__ctrl43)

        Dim __ctrl44 As Global.System.Web.UI.WebControls.TextBox

        __ctrl44 = Me.__BuildControlGenericField2_Label

        __parser.AddParsedSubObject(__ctrl44)

        Dim __ctrl45 As Global.System.Web.UI.LiteralControl

        __ctrl45 = Me.__BuildControl__control678

        __parser.AddParsedSubObject(__ctrl45)

        Dim __ctrl46 As Global.System.Web.UI.WebControls.TextBox

        __ctrl46 = Me.__BuildControlGenericField3_Label

        __parser.AddParsedSubObject(__ctrl46)

        Dim __ctrl47 As Global.System.Web.UI.LiteralControl

        __ctrl47 = Me.__BuildControl__control679

        __parser.AddParsedSubObject(__ctrl47)

        Dim __ctrl48 As Global.System.Web.UI.WebControls.TextBox

        __ctrl48 = Me.__BuildControlGenericField4_Label

        __parser.AddParsedSubObject(__ctrl48)

        Dim __ctrl49 As Global.System.Web.UI.LiteralControl

        __ctrl49 = Me.__BuildControl__control680

        __parser.AddParsedSubObject(__ctrl49)

        Dim __ctrl50 As Global.System.Web.UI.WebControls.TextBox

        __ctrl50 = Me.__BuildControlGenericField5_Label

        __parser.AddParsedSubObject(__ctrl50)

        Dim __ctrl51 As Global.System.Web.UI.LiteralControl

        __ctrl51 = Me.__BuildControl__control681

        __parser.AddParsedSubObject(__ctrl51)

        Dim __ctrl52 As Global.System.Web.UI.WebControls.TextBox

        __ctrl52 = Me.__BuildControlGenericField6_Label

        __parser.AddParsedSubObject(__ctrl52)

        Dim __ctrl53 As Global.System.Web.UI.LiteralControl

        __ctrl53 = Me.__BuildControl__control682

        __parser.AddParsedSubObject(__ctrl53)

        Dim __ctrl54 As Global.System.Web.UI.WebControls.TextBox

        __ctrl54 = Me.__BuildControlGenericField7_Label

        __parser.AddParsedSubObject(__ctrl54)

        Dim __ctrl55 As Global.System.Web.UI.LiteralControl

        __ctrl55 = Me.__BuildControl__control683

        __parser.AddParsedSubObject(__ctrl55)

        Dim __ctrl56 As Global.System.Web.UI.WebControls.TextBox

        __ctrl56 = Me.__BuildControlGenericField8_Label

        __parser.AddParsedSubObject(__ctrl56)

        Dim __ctrl57 As Global.System.Web.UI.LiteralControl

        __ctrl57 = Me.__BuildControl__control684

        __parser.AddParsedSubObject(__ctrl57)

        Dim __ctrl58 As Global.System.Web.UI.WebControls.TextBox

        __ctrl58 = Me.__BuildControlGenericField9_Label

        __parser.AddParsedSubObject(__ctrl58)

        Dim __ctrl59 As Global.System.Web.UI.LiteralControl

        __ctrl59 = Me.__BuildControl__control685

        __parser.AddParsedSubObject(__ctrl59)

        Dim __ctrl60 As Global.System.Web.UI.WebControls.TextBox

        __ctrl60 = Me.__BuildControlGenericField10_Label

        __parser.AddParsedSubObject(__ctrl60)

        Dim __ctrl61 As Global.System.Web.UI.LiteralControl

        __ctrl61 = Me.__BuildControl__control686

        __parser.AddParsedSubObject(__ctrl61)

        Dim __ctrl62 As Global.System.Web.UI.WebControls.TextBox

        ' A second run of ten TextBox controls, GenericField1FieldType through
        ' GenericField10FieldType, uses the same numbering as the label run above.
        __ctrl62 = Me.__BuildControlGenericField1FieldType

        __parser.AddParsedSubObject(__ctrl62)

        Dim __ctrl63 As Global.System.Web.UI.LiteralControl

        __ctrl63 = Me.__BuildControl__control687

        __parser.AddParsedSubObject(__ctrl63)

        Dim __ctrl64 As Global.System.Web.UI.WebControls.TextBox

        __ctrl64 = Me.__BuildControlGenericField2FieldType

        __parser.AddParsedSubObject(__ctrl64)

        Dim __ctrl65 As Global.System.Web.UI.LiteralControl

        __ctrl65 = Me.__BuildControl__control688

        __parser.AddParsedSubObject(__ctrl65)

        Dim __ctrl66 As Global.System.Web.UI.WebControls.TextBox

        __ctrl66 = Me.__BuildControlGenericField3FieldType

        __parser.AddParsedSubObject(__ctrl66)

        Dim __ctrl67 As Global.System.Web.UI.LiteralControl

        __ctrl67 = Me.__BuildControl__control689

        __parser.AddParsedSubObject(__ctrl67)

        Dim __ctrl68 As Global.System.Web.UI.WebControls.TextBox

        __ctrl68 = Me.__BuildControlGenericField4FieldType

        __parser.AddParsedSubObject(__ctrl68)

        Dim __ctrl69 As Global.System.Web.UI.LiteralControl

        __ctrl69 = Me.__BuildControl__control690

        __parser.AddParsedSubObject(__ctrl69)

        Dim __ctrl70 As Global.System.Web.UI.WebControls.TextBox

        __ctrl70 = Me.__BuildControlGenericField5FieldType

        __parser.AddParsedSubObject(__ctrl70)

        Dim __ctrl71 As Global.System.Web.UI.LiteralControl

        __ctrl71 = Me.__BuildControl__control691

        __parser.AddParsedSubObject(__ctrl71)

        Dim __ctrl72 As Global.System.Web.UI.WebControls.TextBox

        __ctrl72 = Me.__BuildControlGenericField6FieldType

        __parser.AddParsedSubObject(__ctrl72)

        Dim __ctrl73 As Global.System.Web.UI.LiteralControl

        __ctrl73 = Me.__BuildControl__control692

        __parser.AddParsedSubObject(__ctrl73)

        Dim __ctrl74 As Global.System.Web.UI.WebControls.TextBox

        __ctrl74 = Me.__BuildControlGenericField7FieldType

        __parser.AddParsedSubObject(__ctrl74)

        Dim __ctrl75 As Global.System.Web.UI.LiteralControl

        __ctrl75 = Me.__BuildControl__control693

        __parser.AddParsedSubObject(__ctrl75)

        Dim __ctrl76 As Global.System.Web.UI.WebControls.TextBox

        __ctrl76 = Me.__BuildControlGenericField8FieldType

        __parser.AddParsedSubObject(__ctrl76)

        Dim __ctrl77 As Global.System.Web.UI.LiteralControl

        __ctrl77 = Me.__BuildControl__control694

        __parser.AddParsedSubObject(__ctrl77)

        Dim __ctrl78 As Global.System.Web.UI.WebControls.TextBox

        __ctrl78 = Me.__BuildControlGenericField9FieldType

        __parser.AddParsedSubObject(__ctrl78)

        Dim __ctrl79 As Global.System.Web.UI.LiteralControl

        __ctrl79 = Me.__BuildControl__control695

        __parser.AddParsedSubObject(__ctrl79)

        Dim __ctrl80 As Global.System.Web.UI.WebControls.TextBox

        __ctrl80 = Me.__BuildControlGenericField10FieldType

        __parser.AddParsedSubObject(__ctrl80)

        Dim __ctrl81 As Global.System.Web.UI.LiteralControl

        __ctrl81 = Me.__BuildControl__control696

        __parser.AddParsedSubObject(__ctrl81)

        Dim __ctrl82 As Global.System.Web.UI.WebControls.TextBox

        ' Six further TextBox controls follow in this order: PasswordAuditingFilter, TheValue,
        ' ObjectID, ObjectValue, PasswordID and graphStyle.
        __ctrl82 = Me.__BuildControlPasswordAuditingFilter

        __parser.AddParsedSubObject(__ctrl82)

        Dim __ctrl83 As Global.System.Web.UI.LiteralControl

        __ctrl83 = Me.__BuildControl__control697

        __parser.AddParsedSubObject(__ctrl83)

        Dim __ctrl84 As Global.System.Web.UI.WebControls.TextBox

        __ctrl84 = Me.__BuildControlTheValue

        __parser.AddParsedSubObject(__ctrl84)

        Dim __ctrl85 As Global.System.Web.UI.LiteralControl

        __ctrl85 = Me.__BuildControl__control698

        __parser.AddParsedSubObject(__ctrl85)

        Dim __ctrl86 As Global.System.Web.UI.WebControls.TextBox

        __ctrl86 = Me.__BuildControlObjectID

        __parser.AddParsedSubObject(__ctrl86)

        Dim __ctrl87 As Global.System.Web.UI.LiteralControl

        __ctrl87 = Me.__BuildControl__control699

        __parser.AddParsedSubObject(__ctrl87)

        Dim __ctrl88 As Global.System.Web.UI.WebControls.TextBox

        __ctrl88 = Me.__BuildControlObjectValue

        __parser.AddParsedSubObject(__ctrl88)

        Dim __ctrl89 As Global.System.Web.UI.LiteralControl

        __ctrl89 = Me.__BuildControl__control700

        __parser.AddParsedSubObject(__ctrl89)

        Dim __ctrl90 As Global.System.Web.UI.WebControls.TextBox

        __ctrl90 = Me.__BuildControlPasswordID

        __parser.AddParsedSubObject(__ctrl90)

        Dim __ctrl91 As Global.System.Web.UI.LiteralControl

        __ctrl91 = Me.__BuildControl__control701

        __parser.AddParsedSubObject(__ctrl91)

        Dim __ctrl92 As Global.System.Web.UI.WebControls.TextBox

        __ctrl92 = Me.__BuildControlgraphStyle

        __parser.AddParsedSubObject(__ctrl92)

        Dim __ctrl93 As Global.System.Web.UI.LiteralControl

        __ctrl93 = Me.__BuildControl__control702

        __parser.AddParsedSubObject(__ctrl93)

        Dim __ctrl94 As Global.System.Web.UI.WebControls.LinkButton

        ' Seven LinkButton controls follow: ExportButton, ExportPasswordStrengthButton,
        ' ExportHistoryButton, ExportPermissionsButton, EnumeratedPermissionsButton,
        ' OneTimeAccessButton and GetValueButton, in that render order.
        __ctrl94 = Me.__BuildControlExportButton

        __parser.AddParsedSubObject(__ctrl94)

        Dim __ctrl95 As Global.System.Web.UI.LiteralControl

        __ctrl95 = Me.__BuildControl__control704

        __parser.AddParsedSubObject(__ctrl95)

        Dim __ctrl96 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl96 = Me.__BuildControlExportPasswordStrengthButton

        __parser.AddParsedSubObject(__ctrl96)

        Dim __ctrl97 As Global.System.Web.UI.LiteralControl

        __ctrl97 = Me.__BuildControl__control706

        __parser.AddParsedSubObject(__ctrl97)

        Dim __ctrl98 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl98 = Me.__BuildControlExportHistoryButton

        __parser.AddParsedSubObject(__ctrl98)

        Dim __ctrl99 As Global.System.Web.UI.LiteralControl

        __ctrl99 = Me.__BuildControl__control708

        __parser.AddParsedSubObject(__ctrl99)

        Dim __ctrl100 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl100 = Me.__BuildControlExportPermissionsButton

        __parser.AddParsedSubObject(__ctrl100)

        Dim __ctrl101 As Global.System.Web.UI.LiteralControl

        __ctrl101 = Me.__BuildControl__control710

        __parser.AddParsedSubObject(__ctrl101)

        Dim __ctrl102 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl102 = Me.__BuildControlEnumeratedPermissionsButton

        __parser.AddParsedSubObject(__ctrl102)

        Dim __ctrl103 As Global.System.Web.UI.LiteralControl

        __ctrl103 = Me.__BuildControl__control712

        __parser.AddParsedSubObject(__ctrl103)

        Dim __ctrl104 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl104 = Me.__BuildControlOneTimeAccessButton

        __parser.AddParsedSubObject(__ctrl104)

        Dim __ctrl105 As Global.System.Web.UI.LiteralControl

        __ctrl105 = Me.__BuildControl__control713

        __parser.AddParsedSubObject(__ctrl105)

        Dim __ctrl106 As Global.System.Web.UI.WebControls.LinkButton

        __ctrl106 = Me.__BuildControlGetValueButton

        __parser.AddParsedSubObject(__ctrl106)

        Dim __ctrl107 As Global.System.Web.UI.LiteralControl

        __ctrl107 = Me.__BuildControl__control714

        __parser.AddParsedSubObject(__ctrl107)

        Dim __ctrl108 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' hiddenPasswordField is an HtmlInputHidden, a hidden input whose value is posted back
        ' with form1 but not drawn on the page.
        __ctrl108 = Me.__BuildControlhiddenPasswordField

        __parser.AddParsedSubObject(__ctrl108)

        Dim __ctrl109 As Global.System.Web.UI.LiteralControl

        __ctrl109 = Me.__BuildControl__control715

        __parser.AddParsedSubObject(__ctrl109)

        Dim __ctrl110 As Global.System.Web.UI.HtmlControls.HtmlAnchor

        ' AddAuditLink is an HtmlAnchor, a server-side a element whose attributes code-behind can
        ' set.
        __ctrl110 = Me.__BuildControlAddAuditLink

        __parser.AddParsedSubObject(__ctrl110)

        Dim __ctrl111 As Global.System.Web.UI.LiteralControl

        __ctrl111 = Me.__BuildControl__control716

        __parser.AddParsedSubObject(__ctrl111)

        Dim __ctrl112 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' PopUpMessage is another HtmlGenericControl; its tag name and content are set in its own
        ' builder.
        __ctrl112 = Me.__BuildControlPopUpMessage

        __parser.AddParsedSubObject(__ctrl112)

        Dim __ctrl113 As Global.System.Web.UI.LiteralControl

        ' This last literal closes the container's content, so the div ends with text just as it
        ' begins with it.
        __ctrl113 = Me.__BuildControl__control717

        __parser.AddParsedSubObject(__ctrl113)

        ' Trace data for the container is passed only after all 113 children are attached; the
        ' literal builders pass True in the last slot where this passes False.
        Me.__PageInspector_SetTraceData(New Object() {Me.outerPageContainer, Nothing, 41692, 126823, False})

        ' Returning the field gives the caller the same div built above, since the field was set
        ' from __ctrl before any child was built.
        __BuildControlouterPageContainer = Me.outerPageContainer

    End Function

    ''' <summary>
    ''' Builds the literal that follows outerPageContainer inside form1: a carriage return and line
    ''' feed (ChrW(13), ChrW(10)) followed by four spaces of indentation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control718() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168515, 6, True})

        __BuildControl__control718 = __ctrl

    End Function

    ''' <summary>
    ''' Creates form1, the page's HtmlForm, and adds nine children: five literals alternating with
    ''' RadScriptManager1, RadFilter1, RadAjaxManager1 and outerPageContainer, so the form too
    ''' starts and ends with literal text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm

        Dim __parser As Global.System.Web.UI.IParserAccessor

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlForm

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlForm

        ' As with the container, the field is set before the children are built and the function's
        ' result is read back from it.
        Me.form1 = __ctrl

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl.ID = "form1"
        ' The form gets both a server ID and a Name attribute, each set to form1.
        __ctrl.Name = "form1"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control11

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadScriptManager

        ' RadScriptManager1 is the form's first server control, ahead of the filter, the Ajax
        ' manager and the container holding the Ajax panel; ASP.NET Ajax controls require a script
        ' manager on the page, so keep it first when reordering.
        __ctrl2 = Me.__BuildControlRadScriptManager1

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control12

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadFilter

        __ctrl4 = Me.__BuildControlRadFilter1

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control13

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadAjaxManager

        ' RadAjaxManager1 is added before outerPageContainer, so it is in the form's control
        ' collection ahead of every control inside the container.
        __ctrl6 = Me.__BuildControlRadAjaxManager1

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control121

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' This call builds the whole container subtree, so when it returns all 56 server controls
        ' inside the div already exist and are attached to it.
        __ctrl8 = Me.__BuildControlouterPageContainer

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl

        ' The trailing literal is the line break and indentation built by
        ' __BuildControl__control718.
        __ctrl9 = Me.__BuildControl__control718

        __parser.AddParsedSubObject(__ctrl9)

        ' The form's trace data is passed after its nine children are attached, with False in the
        ' last slot like the container's call.
        Me.__PageInspector_SetTraceData(New Object() {Me.form1, Nothing, 31573, 136955, False})

        __BuildControlform1 = Me.form1

    End Function

    ''' <summary>
    ''' Builds the page's final literal: line break, closing body tag, line break, closing html tag,
    ''' line break, so these closing tags render as plain text after form1 rather than through a
    ''' server control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control719() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</html>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168528, 20, True})

        __BuildControl__control719 = __ctrl

    End Function

    ''' <summary>
    ''' Builds the top level of the page: five children added directly to the page, namely a
    ''' literal, Head1, a literal, form1 and the closing literal from __BuildControl__control719;
    ''' everything else hangs below Head1 or form1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewpasswords_aspx)

        ' View state for this page is set to be encrypted always, before any child control is
        ' created.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always

        ' InitializeCulture runs before any child control is built, so any culture it sets is
        ' already in place while the controls below are constructed.
        Me.InitializeCulture()

        ' Here the page itself is the parser accessor, so the five children become the page's own
        ' top-level controls in this order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control2

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlHead

        __ctrl2 = Me.__BuildControlHead1

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control10

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlForm

        ' form1 is built after Head1 and its leading literal, so the whole form subtree, including
        ' outerPageContainer, is created during this one call.
        __ctrl4 = Me.__BuildControlform1

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control719

        __parser.AddParsedSubObject(__ctrl5)

    End Sub

    ''' <summary>
    ''' Runs the page's setup in a fixed order: base initialization, the string resource pointer,
    ''' the full control tree, the file dependencies, then the request validation mode.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()

        MyBase.FrameworkInitialize()

        ' The shared string resource is registered with offset 0 before __BuildControlTree runs,
        ' so it is set by the time any builder executes.
        Me.SetStringResourcePointer(Global.ASP.passwords_shared_viewpasswords_aspx.__stringResource, 0)

        ' The page passes itself, so __BuildControlTree adds its five top-level children to this
        ' same instance.
        Me.__BuildControlTree(Me)

        ' The shared __fileDependencies list is registered only after the tree exists, as the last
        ' step before the validation mode is set.
        Me.AddWrappedFileDependencies(Global.ASP.passwords_shared_viewpasswords_aspx.__fileDependencies)

        Me.ValidateRequestMode = Global.System.Web.UI.ValidateRequestMode.Disabled

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns the same fixed integer for every instance of this page class; it does not depend
        ' on instance state.
        GetTypeHashCode = 1260423052
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        ' Only delegates to the base class, so all request handling is the base page's own
        ' behaviour.
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace

Namespace __ASP
    ''' <summary>
    ''' The private constructor means no instance of this class can be created; it serves only as a
    ''' holder for its shared factory method.
    ''' </summary>
    Friend Class FastObjectFactory_app_web_viewpasswords_aspx_408d15b8
        Private Sub New()
        End Sub

        Public Shared Function Create_ASP_passwords_shared_viewpasswords_aspx() As Object
            ' Each call returns a new page instance typed as Object, so callers must cast it
            ' before using it as a page.
            Return New ASP.passwords_shared_viewpasswords_aspx()
        End Function

    End Class
End Namespace
