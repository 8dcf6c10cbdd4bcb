Namespace ASP
Partial Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default


    ''' <summary>
    ''' Adds seventeen AJAX settings to the manager's collection, one per builder, in this fixed
    ''' order. Each builder call creates a new setting, so running this twice on the same collection
    ''' would add every setting a second time.
    ''' </summary>
    Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)

        ' Each setting is taken from its builder and added before the next builder runs, so a
        ' builder that throws leaves the collection holding only the settings added before it.
        Dim __ctrl1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control15

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control21

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control27

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control31

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control35

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control39

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control44

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control49

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control54

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control58

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control62

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control66

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control70

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control75

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control80

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control85

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control90

        ' Nothing in this method clears or checks the collection first, so these settings go after
        ' whatever entries it already held on entry.
        __ctrl.Add(__ctrl17)

    End Sub

    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager

        Dim __ctrl As Telerik.Web.UI.RadAjaxManager

        __ctrl = New Telerik.Web.UI.RadAjaxManager

        ' The field is assigned before any other setup, so page code can reach the manager through
        ' RadAjaxManager1 once this builder has run.
        Me.RadAjaxManager1 = __ctrl

        ' The skin is applied before any property is set, so the explicit values below override
        ' the skin's values for the same properties. Moving this call later would let the skin
        ' overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)

        ' The ID is a fixed string that matches the field name, so anything that finds the manager
        ' by this ID must change together with it.
        __ctrl.ID = "RadAjaxManager1"

        ' The timeout is passed as the string "3600" through the attribute accessor rather than
        ' through a typed property, so nothing here checks that it is a valid number.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")

        ' The settings are filled after the ID is set and before the manager is returned to be
        ' placed on the page.
        Me.__BuildControl__control14(__ctrl.AjaxSettings)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27161, 7294, False)

        ' The caller gets the same instance that is stored in RadAjaxManager1, so anything done to
        ' the returned value and anything page code does through the field act on one manager.
        Return __ctrl

    End Function

    Private Function __BuildControl__control95() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal renders a line break, an empty div with the fixed id d_clip_container3, and
        ' a further line break with indentation. The id is plain text, so the server adds no
        ' naming-container prefix, and any script or style that targets it relies on this exact
        ' string.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <div id=""d_clip_container3""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34455, 50, True)

        Return __ctrl

    End Function

    Private Function __BuildControl__control96() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal holds only a line break and indentation, so it adds whitespace to the page
        ' source but no element.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34611, 10, True)

        Return __ctrl

    End Function

    Private Function __BuildControl__control97() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal opens a div, a table, a row, a cell and an inner div and leaves them all
        ' open. Control98 closes the inner div and the cell after TitleLabel, and control104
        ' closes the rest, so the markup is only well formed when these pieces are added in that
        ' order.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div id=""paddingContainer"" class=""paddingContainer"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <table style=""border: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td><div class=""homePageTitle"" style=""padding-right: 15px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34745, 307, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' The label is stored in TitleLabel before the skin and properties are applied, the same order
    ''' used by every other builder here that fills a field.
    ''' </summary>
    Private Function __BuildControlTitleLabel() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label

        Me.TitleLabel = __ctrl

        ' Text is not set here, so the label renders empty unless page code fills it.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TitleLabel"

        ' The label's span gets homePageTitle while it already sits inside the div with that class
        ' from control97, so rules for that class apply both to the outer div and to the label
        ' itself.
        __ctrl.CssClass = "homePageTitle"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35052, 79, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control98() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal closes the first cell and then opens a second td that it leaves open. The
        ' first tag of the control104 literal is the one that closes it.
        __ctrl = New System.Web.UI.LiteralControl("</div></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35131, 63, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Unlike the web controls here, this HtmlImage gets no skin call, so its look comes only from
    ''' the values set below. The folder and guide icons follow the same pattern.
    ''' </summary>
    Private Function __BuildControlScreenOptionsIcon() As System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New System.Web.UI.HtmlControls.HtmlImage

        Me.ScreenOptionsIcon = __ctrl

        __ctrl.ID = "ScreenOptionsIcon"

        ' The root-relative path is written as it stands, whereas the LoadingAnimation,
        ' SearchButton and EraseButton builders use ~/ paths that ASP.NET resolves against the
        ' application root.
        __ctrl.Src = "/images/black-screen-options-16.png"

        __ctrl.Alt = ""

        ' This icon is 14 by 14 pixels, while the folder and guide icons are 16 by 16. The 3px
        ' right padding keeps each icon apart from its link text, and the -1px bottom margin
        ' lowers it by one pixel against that text.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; padding-right: 3px; margin-bottom: -1px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35374, 190, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control99() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal holds only the visible words Screen Options between line breaks, and it
        ' becomes the link's second child, after the icon.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Screen Options" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35564, 70, True)

        Return __ctrl

    End Function

    Private Function __BuildControlScreenOptionsButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.ScreenOptionsButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ScreenOptionsButton"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = False

        ' Returning false from the client handler cancels the postback, so only OpenScreenOptions
        ' runs and no server Click event is raised. GuideButton and Img1 use the same pattern.
        __ctrl.OnClientClick = "OpenScreenOptions(); return false;"

        ' Children are added through IParserAccessor, the same path the page parser uses. For a
        ' LinkButton the order matters: a literal added while the link has no child controls is
        ' copied into its Text instead. Because the icon goes in first, the text literal is kept
        ' as a second child and the link renders the icon and then the text.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlScreenOptionsIcon

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl = Me.__BuildControl__control99

        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35194, 457, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control100() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal holds only whitespace, a line break followed by spaces, and sits between the
        ' screen options link and the folder options link.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35651, 27, True)

        Return __ctrl

    End Function

    Private Function __BuildControlFolderOptionsIcon() As System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New System.Web.UI.HtmlControls.HtmlImage

        Me.FolderOptionsIcon = __ctrl

        __ctrl.ID = "FolderOptionsIcon"

        __ctrl.Src = "/images/black-folder-options-16.png"

        __ctrl.Alt = ""

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; padding-right: 3px; margin-bottom: -1px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35807, 190, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control101() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The visible label reads Folder Properties, while the button's field and ID use
        ' FolderOptions, so searching the markup for one name will not find the other.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Folder Properties" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35997, 73, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Unlike the screen options and guide buttons, this one has no client click handler, so a
    ''' click always posts back to the server.
    ''' </summary>
    Private Function __BuildControlFolderOptionsButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.FolderOptionsButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "FolderOptionsButton"

        __ctrl.CssClass = "stLink"

        ' With validation off, the postback goes ahead even when validators elsewhere on the page
        ' fail.
        __ctrl.CausesValidation = False

        ' The icon is added before the text literal for the same reason as in ScreenOptionsButton.
        ' If the literal were added first, it would be copied into the link's Text, and the icon
        ' would then render after it.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlFolderOptionsIcon

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl = Me.__BuildControl__control101

        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35678, 409, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control102() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal is whitespace between the folder link and the guide link.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36087, 26, True)

        Return __ctrl

    End Function

    Private Function __BuildControlViewGuideImage() As System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New System.Web.UI.HtmlControls.HtmlImage

        Me.ViewGuideImage = __ctrl

        __ctrl.ID = "ViewGuideImage"

        __ctrl.Src = "/images/black-guide-16.png"

        __ctrl.Alt = ""

        ' This icon has the same size, padding and margin as the folder icon, and only Src differs
        ' between the two.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; padding-right: 3px; margin-bottom: -1px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36283, 178, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control103() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The visible word Guide becomes the link's second child, after the icon.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Guide" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36461, 61, True)

        Return __ctrl

    End Function

    Private Function __BuildControlGuideButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        Me.GuideButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GuideButton"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = False

        ' The handler name must exist in page script when the link is clicked. If the call throws,
        ' return false is not reached, the click is not cancelled and the link's own postback runs
        ' instead.
        __ctrl.OnClientClick = "OpenGuideWindow(); return false;"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlViewGuideImage

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl = Me.__BuildControl__control103

        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36113, 426, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control104() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' After closing the second cell, the row and the table, the literal emits an empty
        ' full-width div with class line, pulled up 5px and padded 10px below. The two outer divs
        ' opened by control97 are still open when this literal ends.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div class=""line"" style=""width: 100%; margin-top: -5px; padding-bottom: 10px;""></div> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36539, 232, True)

        Return __ctrl

    End Function

    Private Function __BuildControl__control105() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal opens a full-width table and its first row and leaves both open, so the
        ' elements rendered next sit inside this row.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <table style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36870, 110, True)

        Return __ctrl

    End Function

    Private Function __BuildControl__control106() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal is whitespace inside the row left open by control105.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37048, 34, True)

        Return __ctrl

    End Function

    Private Function __BuildControl__control109() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        ' This literal is part of template content, so its TemplateControl is set to this page
        ' explicitly. The template literals in control119 and control123 do the same.
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37667, 46, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' The literal opens five elements: two divs, a table, a row and a cell. The control114 literal
    ''' closes the cell and opens the label cell, and the control115 literal closes that cell, the
    ''' row, the table and both divs.
    ''' </summary>
    Private Function __BuildControl__control110() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The relative positioning on this cell is what the absolutely placed loading image,
        ' search button and erase button take their right and top offsets from; without it they
        ' would anchor to an outer positioned element.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""homePageTitle"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""HomePageHeader"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <table style=""border: 0px; padding-top: 1px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <td style=""vertical-align: top; position: relative;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37787, 518, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Despite the ID RadComboBox1, this builds a RadTextBox, so code using this field gets text
    ''' box members, not combo box members.
    ''' </summary>
    Private Function __BuildControlRadComboBox1() As Telerik.Web.UI.RadTextBox

        Dim __ctrl As Telerik.Web.UI.RadTextBox

        __ctrl = New Telerik.Web.UI.RadTextBox

        Me.RadComboBox1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadComboBox1"

        ' The 260px width fixes where the box's right edge falls. The search, loading and erase
        ' images are placed 3px and 23px in from the right of the cell that holds the box.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(260.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ' Filter goes in as a plain attribute string through the accessor, not as a typed property
        ' of the text box.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Filter", "Contains")

        ' This Skin is the text box's own property, separate from the theme skin applied by
        ' ApplyStyleSheetSkin above. It is set after that call, so the value Metro holds even if
        ' the theme skin sets one.
        __ctrl.Skin = "Metro"

        ' AutoPostBack makes a changed value post back by itself, and showHideLoadingAnimation is
        ' the client handler for that same change.
        __ctrl.AutoPostBack = True

        ' The value is a bare function name with no parentheses. Client script looks the handler
        ' up by that name, so renaming the script function needs a matching change here.
        __ctrl.ClientEvents.OnValueChanged = "showHideLoadingAnimation"

        __ctrl.Height = New System.Web.UI.WebControls.Unit(24.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ' Zero is the WebControl default, so no tabindex attribute is rendered and the box stays
        ' in the browser's natural tab order.
        __ctrl.TabIndex = CType(0, Short)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38305, 219, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control111() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38524, 70, True)

        Return __ctrl

    End Function

    Private Function __BuildControlLoadingAnimation() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        Me.LoadingAnimation = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LoadingAnimation"

        ' Border style None and a zero width are set after the skin call, so the image draws no
        ' border even if the skin sets one.
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ' Static mode renders the id exactly as "LoadingAnimation", with no container prefixes, so
        ' any client script that looks it up by id must change together with this ID. SearchButton
        ' and EraseButton use the same mode.
        __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.Static

        ' The ~/ prefix is resolved against the application root when the image renders, unlike
        ' the root-relative paths of the HtmlImage icons.
        __ctrl.ImageUrl = "~/images/loading.gif"

        ' The loading image and the search button both get right 3px and top 5px, so they occupy
        ' the same spot in the cell and would overlap if both were shown. The erase button sits
        ' 20px further left, at 23px.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38594, 189, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control112() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal is whitespace between the loading image and the search button.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38783, 70, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' SearchButton sets no client click handler and leaves CausesValidation at its default of
    ''' True, so a click posts back and runs page validation, unlike the option links above.
    ''' </summary>
    Private Function __BuildControlSearchButton() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        Me.SearchButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SearchButton"

        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.Static

        __ctrl.ImageUrl = "~/images/black-search-16.png"

        ' This is the same absolute position as the loading image, so the two images share one
        ' spot in the cell.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38853, 199, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control113() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal starts with a single space before the line break, so the rendered space
        ' falls between the search button and the erase button.
        __ctrl = New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39052, 71, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Like the search button, this one has no client click handler and keeps CausesValidation at
    ''' True, so a click posts back to the server with validation on.
    ''' </summary>
    Private Function __BuildControlEraseButton() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        Me.EraseButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "EraseButton"

        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ' The Static mode makes the rendered id exactly EraseButton, so script can find it by that
        ' id.
        __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.Static

        __ctrl.ImageUrl = "~/images/black-clean-16.png"

        ' The tooltip is rendered as the image's title attribute and shows on hover.
        __ctrl.ToolTip = "Click to clear the search textbox"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 23px; top: 5px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39123, 242, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control114() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The non-breaking spaces keep a gap on each side of the label text, so it never touches
        ' the search box or the help icon.
        __ctrl = New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <td class=""homePageTitle"" style=""vertical-align: bottom;"">&nbsp;Search Passwords&nbsp;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39365, 224, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Img1 is an ImageButton like the search button, but its client handler returns false, so its
    ''' click stays in the browser and does not post back.
    ''' </summary>
    Private Function __BuildControlImg1() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        Me.Img1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Img1"

        ' The image path goes in as a raw src attribute rather than through ImageUrl, so it is
        ' written without ~ resolution and ImageUrl keeps its default.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")

        __ctrl.OnClientClick = "openSearchHelp(); return false;"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("alt", "")

        ' No position is set here, unlike the three images in the search cell, so this icon sits
        ' in the text flow after the Search Passwords label, lowered by 2px.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39589, 214, False)

        Return __ctrl

    End Function

    Private Function __BuildControl__control115() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal closes the label cell, the row, the table and the two divs opened by
        ' control110, then ends with blank lines and indentation.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        </table>                                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </div>                                                     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39803, 482, True)

        Return __ctrl

    End Function

    Private Function __BuildControl__control116() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal holds only whitespace.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40342, 54, True)

        Return __ctrl

    End Function

    Private Function __BuildControl__control119() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' One message covers two cases, no matching records and no criteria entered, so the same
        ' text shows in both.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <div>No records found or you must enter some search criteria.</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 41574, 195, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills a template container with the empty-result message. Each call adds a new literal, so a
    ''' container filled twice would show the message twice.
    ''' </summary>
    Private Sub __BuildControl__control118(ByVal __ctrl As System.Web.UI.Control)

        ' The literal is built fresh on each call, so each container gets its own instance rather
        ' than sharing one.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control119

        ' The container is reached through IParserAccessor, so the literal is added as a parsed
        ' child, the same way as the link children above.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    Private Function __BuildControl__control123() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal is whitespace only, tied to this page through TemplateControl like the other
        ' template literals.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 42223, 74, True)

        Return __ctrl

    End Function

    ''' <summary>
    ''' The menu item gets no ID and is not stored in any field, so code can reach it only through
    ''' the collection it is added to, for example by matching its Text.
    ''' </summary>
    Private Function __BuildControl__control128() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        ' BaseColor is the class used while the item has focus. It is set after the skin call, so
        ' it overrides any skin value.
        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Check-In Password"

        __ctrl.ImageUrl = "~/images/black-checkin-16.png"

        ' The pointer cursor is set as an inline style attribute rather than through a typed
        ' property.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 43451, 142, False)

        Return __ctrl

    End Function

End Class
End Namespace
