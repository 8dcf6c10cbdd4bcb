' Builds part of the server control tree for the shared passwords page: the main Ajax panel with
' its title and option buttons, a two-column dock layout, a statistics section that hosts a chart,
' a script block fed from session values, and several hidden text boxes. Each builder creates one
' control, stores it in the page field of the same name, sets its ID and properties, and returns
' it to its parent's builder. Parents add their children through
' IParserAccessor.AddParsedSubObject, putting literal markup between the child controls. The order
' of those calls is the order in which the HTML is rendered, so the literal fragments must stay in
' sequence to keep the opening and closing tags balanced.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        ''' <summary>
        ''' Builds the second dock column as a td cell holding three dock zones (2, 4, 6), with
        ''' literal text before, between and after them.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadDockColumn2() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            ' Storing the cell in the page field before adding children lets page code reach the
            ' column through that field once the tree is built.
            RadDockColumn2 = cell
            cell.ID = "RadDockColumn2"
            ' IAttributeAccessor.SetAttribute writes the style string unchanged into the td tag,
            ' so every zone in this column is aligned to the top.
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
            Dim leadingText As LiteralControl = __BuildControl__control520()
            Dim zone2 As RadDockZone
            Dim textAfterZone2 As LiteralControl
            Dim zone4 As RadDockZone
            Dim textAfterZone4 As LiteralControl
            Dim zone6 As RadDockZone
            Dim trailingText As LiteralControl
            ' Children are appended in call order and render in that order: leading text, zone 2,
            ' text, zone 4, text, zone 6, trailing text.
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(leadingText)
            zone2 = __BuildControlZone2()
            parser.AddParsedSubObject(zone2)
            textAfterZone2 = __BuildControl__control572()
            parser.AddParsedSubObject(textAfterZone2)
            zone4 = __BuildControlZone4()
            parser.AddParsedSubObject(zone4)
            textAfterZone4 = __BuildControl__control619()
            parser.AddParsedSubObject(textAfterZone4)
            zone6 = __BuildControlZone6()
            parser.AddParsedSubObject(zone6)
            trailingText = __BuildControl__control662()
            parser.AddParsedSubObject(trailingText)
            Return cell
        End Function

        ''' <summary>
        ''' Produces the markup that follows the second column inside the dock layout.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control663() As LiteralControl
            ' Emits closing tr and table tags. It has to remain the layout's last child or the
            ' table markup would close before the columns render.
            Dim literal As New LiteralControl(vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
            Return literal
        End Function

        ''' <summary>
        ''' Builds the dock layout that holds both dock columns, with literal markup before, between
        ''' and after them.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadDockLayout1() As RadDockLayout
            Dim layout As New RadDockLayout()
            RadDockLayout1 = layout
            layout.ID = "RadDockLayout1"
            ' The Metro skin and Lightweight rendering mode are set here in code, and no page
            ' stylesheet skin is applied to this control.
            layout.Skin = "Metro"
            layout.RenderingMode = Telerik.Web.UI.RenderMode.Lightweight
            Dim leadingText As LiteralControl = __BuildControl__control105()
            Dim column1 As HtmlTableCell
            Dim textBetweenColumns As LiteralControl
            Dim column2 As HtmlTableCell
            Dim trailingText As LiteralControl
            Dim parser As IParserAccessor = layout
            ' The leading literal comes first so the columns render after it, and the closing
            ' literal from control663 is added last.
            parser.AddParsedSubObject(leadingText)
            column1 = __BuildControlRadDockColumn1()
            parser.AddParsedSubObject(column1)
            textBetweenColumns = __BuildControl__control519()
            parser.AddParsedSubObject(textBetweenColumns)
            column2 = __BuildControlRadDockColumn2()
            parser.AddParsedSubObject(column2)
            trailingText = __BuildControl__control663()
            parser.AddParsedSubObject(trailingText)
            Return layout
        End Function

        ''' <summary>
        ''' Literal placed in the main panel between the dock layout and the statistics div; it
        ''' inserts a line break.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control664() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "   " & vbCrLf & "            <br />" & vbCrLf & "             ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control665() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "             ")
            Return literal
        End Function

        ''' <summary>
        ''' Opens the two header divs (homePageTitle and HomePageHeader) that control668 closes
        ''' after the image and label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control666() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                  <div class=""homePageTitle"">" & vbCrLf & "                        <div class=""HomePageHeader"" style=""height: 30px !important; padding-left: 3px;"">" & vbCrLf & "                        ")
            Return literal
        End Function

        ''' <summary>
        ''' Icon shown at the start of the statistics header, ahead of the non-breaking spaces and
        ''' the label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlImage3() As WebControls.Image
            Dim img As New WebControls.Image()
            Image3 = img
            ' The stylesheet skin is applied before ID and ImageUrl are set, so these explicit
            ' values override any matching skin values.
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image3"
            img.ImageUrl = "~/images/black-reporting-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        ''' <summary>
        ''' Two non-breaking spaces separate the header icon from the header label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control667() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;&nbsp;")
            Return literal
        End Function

        ''' <summary>
        ''' Header caption for the chart panel; its text is fixed here, and page code can change it
        ''' through the StatisticsLabel field.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlStatisticsLabel() As WebControls.Label
            Dim lbl As New WebControls.Label()
            StatisticsLabel = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "StatisticsLabel"
            lbl.Text = "Password Statistics"
            Return lbl
        End Function

        ''' <summary>
        ''' Closes the two header divs and adds the chart wrapper.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control668() As LiteralControl
            ' The chart, myOverlay and message elements are plain HTML, not server controls, so
            ' only client-side code can reach them, by id. The overlay and its message both start
            ' with display none.
            Dim literal As New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    </div>" & vbCrLf & "                <div class=""chart-wrapper"" style=""z-index: 1 !important; margin-top: -5px;"">" & vbCrLf & "                    <div id=""chart"" style=""z-index: 1 !important; overflow: visible !important;""></div>" & vbCrLf & "                    <div id=""myOverlay"" class=""custom-overlay"" style=""display: none; z-index: 1000;""><p id=""message"" style=""display: none; z-index: 1000;"">Waiting for 30 days worth of auditing data</p></div>" & vbCrLf & "                </div>" & vbCrLf & vbCrLf & "            ")
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Ajax panel that holds the statistics header and the chart markup.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlChartPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            ChartPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "ChartPanel"
            Dim headerText As LiteralControl
            Dim headerImage As WebControls.Image
            Dim spacerText As LiteralControl
            Dim headerLabel As WebControls.Label
            Dim chartText As LiteralControl
            Dim parser As IParserAccessor
            ' Sets the panel width to 100 percent of its container, the Statistics_Div.
            Dim panelWidth As New Unit(100.0, UnitType.Percentage)
            panel.Width = panelWidth
            ' Scrolling is passed as a raw attribute string through IAttributeAccessor instead of
            ' a typed property.
            DirectCast(panel, IAttributeAccessor).SetAttribute("Scrolling", "None")
            headerText = __BuildControl__control666()
            parser = panel
            ' Child order is header-opening text, icon, spacer, label, then the chart markup. That
            ' order matches the divs opened in control666 and closed in control668.
            parser.AddParsedSubObject(headerText)
            headerImage = __BuildControlImage3()
            parser.AddParsedSubObject(headerImage)
            spacerText = __BuildControl__control667()
            parser.AddParsedSubObject(spacerText)
            headerLabel = __BuildControlStatisticsLabel()
            parser.AddParsedSubObject(headerLabel)
            chartText = __BuildControl__control668()
            parser.AddParsedSubObject(chartText)
            Return panel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control669() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "            ")
            Return literal
        End Function

        ''' <summary>
        ''' Wraps the chart panel in a floated div that takes 99 percent of the width.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlStatistics_Div() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            Statistics_Div = div
            div.ID = "Statistics_Div"
            ' The inline style keeps overflow visible and a low z-index, so the overlay markup
            ' inside the chart panel (z-index 1000) can sit above the chart.
            DirectCast(div, IAttributeAccessor).SetAttribute("style", "width: 99%; float: left; z-index: 1 !important; overflow: visible !important;")
            Dim leadingText As LiteralControl = __BuildControl__control665()
            Dim chart As RadAjaxPanel
            Dim trailingText As LiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(leadingText)
            chart = __BuildControlChartPanel()
            parser.AddParsedSubObject(chart)
            trailingText = __BuildControl__control669()
            parser.AddParsedSubObject(trailingText)
            Return div
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control670() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        </div>       " & vbCrLf & "            </div>" & vbCrLf & "        ")
            Return literal
        End Function

        ''' <summary>
        ''' Builds the outermost Ajax panel: title label, three link buttons, the dock layout, then
        ''' the statistics div, with literal text between each one.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim leadingText As LiteralControl
            Dim dockLayout As RadDockLayout
            Dim textAfterLayout As LiteralControl
            Dim statisticsDiv As HtmlGenericControl
            Dim trailingText As LiteralControl
            Dim title As WebControls.Label
            Dim textAfterTitle As LiteralControl
            Dim screenOptions As LinkButton
            Dim textAfterScreenOptions As LiteralControl
            Dim folderOptions As LinkButton
            Dim textAfterFolderOptions As LiteralControl
            Dim guide As LinkButton
            Dim textAfterGuide As LiteralControl
            Dim parser As IParserAccessor
            ' Unit is a structure, so reusing the variable for Height does not affect the Width
            ' already assigned.
            Dim size As New Unit(100.0, UnitType.Percentage)
            panel.Width = size
            size = New Unit(100.0, UnitType.Percentage)
            panel.Height = size
            ' The CSS class and the inline overflow auto style together let the full-size panel
            ' scroll its own content.
            panel.CssClass = "mainPanel"
            DirectCast(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            leadingText = __BuildControl__control97()
            parser = panel
            ' Sequence: leading text, title, screen-options, folder-options and guide buttons,
            ' each followed by its literal, then the dock layout and the statistics section. The
            ' trailing literal from control670 closes the divs and must come last.
            parser.AddParsedSubObject(leadingText)
            title = __BuildControlTitleLabel()
            parser.AddParsedSubObject(title)
            textAfterTitle = __BuildControl__control98()
            parser.AddParsedSubObject(textAfterTitle)
            screenOptions = __BuildControlScreenOptionsButton()
            parser.AddParsedSubObject(screenOptions)
            textAfterScreenOptions = __BuildControl__control100()
            parser.AddParsedSubObject(textAfterScreenOptions)
            folderOptions = __BuildControlFolderOptionsButton()
            parser.AddParsedSubObject(folderOptions)
            textAfterFolderOptions = __BuildControl__control102()
            parser.AddParsedSubObject(textAfterFolderOptions)
            guide = __BuildControlGuideButton()
            parser.AddParsedSubObject(guide)
            textAfterGuide = __BuildControl__control104()
            parser.AddParsedSubObject(textAfterGuide)
            dockLayout = __BuildControlRadDockLayout1()
            parser.AddParsedSubObject(dockLayout)
            textAfterLayout = __BuildControl__control664()
            parser.AddParsedSubObject(textAfterLayout)
            statisticsDiv = __BuildControlStatistics_Div()
            parser.AddParsedSubObject(statisticsDiv)
            trailingText = __BuildControl__control670()
            parser.AddParsedSubObject(trailingText)
            Return panel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control671() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
            Return literal
        End Function

        ''' <summary>
        ''' Builds a code block with no child controls. Its content is written at render time by the
        ''' delegate registered below.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock4() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock4 = codeBlock
            codeBlock.ID = "RadCodeBlock4"
            ' Registering the render delegate makes the control call __RenderRadCodeBlock4 instead
            ' of rendering child controls.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock4))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes an inline script that declares the UserID, PasswordListID and WebCharts
        ''' JavaScript variables from session values, each between single quotes.
        ''' </summary>
        Private Sub __RenderRadCodeBlock4(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "        <script type=""text/javascript"">" & vbCrLf & vbCrLf & "            var UserID = '")
            ' Each backslash in the user ID is replaced with ¿ before JavaScript string encoding,
            ' so the value contains no backslashes when it is emitted. For example, DOMAIN\jsmith
            ' is written as DOMAIN¿jsmith.
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Session("UserID").Replace("\", "¿")))
            __w.Write("';" & vbCrLf & "            var PasswordListID = '")
            __w.Write(Session("PasswordListID"))
            __w.Write("';" & vbCrLf & "            var WebCharts = '")
            __w.Write(Session("WebCharts"))
            ' The rest of the output is written from the page's UTF-8 resource data rather than
            ' from an inline string.
            Me.WriteUTF8ResourceString(__w, 22843, 3444, True)
        End Sub

        ''' <summary>
        ''' Literal carrying the HTML comment that describes HiddenPasswordField and AddAuditLink
        ''' for anyone reading the rendered source.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control672() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        <!-- HiddenPasswordField is assigned a value whenever a user hovers the mouse over 'div class=""multiple""', and AddAuditLink is used to add an Audit record to the database when the user clicks on the clipboard graphic -->" & vbCrLf & "        ")
            Return literal
        End Function

        ''' <summary>
        ''' Hidden text box. display none only hides it from view; it still renders as an input
        ''' inside the form, so its value travels with postbacks.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlgraphType() As WebControls.TextBox
            Dim box As New WebControls.TextBox()
            graphType = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "graphType"
            ' graphStacked, graphStyle, TheValue, ObjectID, ObjectValue and PasswordID below
            ' follow the same pattern of skin first, then ID, then a hidden style.
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        ''' <summary>
        ''' Whitespace literal that separates the hidden boxes in the rendered markup, with no
        ''' layout effect.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control673() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlgraphStacked() As WebControls.TextBox
            Dim box As New WebControls.TextBox()
            graphStacked = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "graphStacked"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control674() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlgraphStyle() As WebControls.TextBox
            Dim box As New WebControls.TextBox()
            graphStyle = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "graphStyle"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control675() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Return literal
        End Function

        ''' <summary>
        ''' Hidden box that page code can read and write through the TheValue field.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlTheValue() As WebControls.TextBox
            Dim box As New WebControls.TextBox()
            TheValue = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "TheValue"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control676() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Return literal
        End Function

        ''' <summary>
        ''' Hidden box for an object identifier. It is accessed by its ID ObjectID, which is also
        ''' the client-side id only when no naming container adds a prefix.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlObjectID() As WebControls.TextBox
            Dim box As New WebControls.TextBox()
            ObjectID = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "ObjectID"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control677() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlObjectValue() As WebControls.TextBox
            Dim box As New WebControls.TextBox()
            ObjectValue = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "ObjectValue"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control678() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Return literal
        End Function

        ''' <summary>
        ''' Hidden box reached through the PasswordID field; like the others, it renders as an input
        ''' whose value is posted back.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordID() As WebControls.TextBox
            Dim box As New WebControls.TextBox()
            PasswordID = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "PasswordID"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        ''' <summary>
        ''' Trailing whitespace literal after the last hidden text box.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control679() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "        ")
            Return literal
        End Function

    End Class

End Namespace
