Imports System.Data
Imports System.Data.OleDb
Imports System.Reflection
Imports Telerik.Web.UI
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Configuration

Partial Class passwords_documents_passworddocuments
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs the setup only on the first request, because the session values stored here (the list
    ''' name and the record title) are read again by RadGrid1_ItemDataBound and DeleteDocument on
    ''' later postbacks.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then

            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            ' When the user arrives from administration, the list name is looked up without a
            ' permission check; otherwise the ordinary lookup is used.
            If Session("NavigatedFromAdministration") = True Then
                Session("PasswordList") = Passwordstate.PasswordList.ReturnPasswordListNameWithoutPermissionCheck(Session("PasswordListID"))
            Else
                Session("PasswordList") = Passwordstate.PasswordList.ReturnPasswordListName(Session("PasswordListID"))
            End If
            Session("Title") = Passwordstate.Password.QueryPasswordTitle(Session("PasswordID"))

            ' Grid layout is restored under the key "Passwords_PasswordDocuments" plus the screen
            ' resolution, the same key GridActionsComboBox_SelectedIndexChanged saves under.
            Passwordstate.GridSetting.LoadGridSettings("Passwords_PasswordDocuments", Session("ScreenResolution"), RadGrid1)

            ' A permission of "V" means view only, so the Add button is disabled and its client
            ' click handler removed so it cannot open anything.
            If Session("Permission") = "V" Then
                AddButton.Enabled = False
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"
                AddButton.ToolTip = "You do not have the required permissions to make changes to this password record."
            End If

            ' Coming from administration, the Add button and grid layout actions are disabled, so
            ' the page only lists documents.
            If Session("NavigatedFromAdministration") = "True" Then ' They have just come from the Maintenance page, with an ID specified for a Documents section, so we want to automatically open the Add Document page
                AddButton.Enabled = False
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"
                GridActionsComboBox.Enabled = False
            End If

            ' In passive mode every control that could change data is disabled, in the same way as
            ' the two checks above.
            If Session("PassiveNode") = True Then ' If we are in Read Only Mode (maybe because Session database could not be created on AD Domain Controller), disable controls that will modify data
                AddButton.Enabled = False
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"
                GridActionsComboBox.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Handles the per-row menu, whose item values were packed by RadGrid1_ItemDataBound as seven
    ''' fields joined by "¿". For example, "12¿Web¿Servers¿7¿notes.txt¿3¿45" splits to index 4 =
    ''' "notes.txt", 5 = "3" and 6 = "45". The indexes only line up while no field contains the
    ''' separator.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
        Dim menuItemValue As String = e.Item.Value.ToString

        Dim MenuItemValues() As String
        MenuItemValues = menuItemValue.Split("¿"c)

        Dim MenuItemText As String = e.Item.Text

        Select Case MenuItemText

            Case "Edit Properties"

                ' The edit page reads the document and link IDs from the session; only the name
                ' travels in the query string, URL-encoded so spaces and ampersands survive.
                Session("DocumentID") = MenuItemValues(6)
                Session("LinkID") = MenuItemValues(5)

                Dim SI As String = "/passwords/documents/editdocument.aspx?PasswordListDocument=False&DocumentName=" & Server.UrlEncode(MenuItemValues(4))
                ' The window is opened in the top frame at 600 by 410 through a client function,
                ' registered as a startup script so it runs after the postback returns.
                Dim JAvascriptString = "top.openMyRadWindow('" + SI + "', 600, 410);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", JAvascriptString.ToString, True)

            Case "Delete"

                ' Deletion is by document name, not ID, so DeleteDocument can also remove the
                ' same-named document from linked records.
                DeleteDocument(MenuItemValues(4))

                ' Rebind raises NeedDataSource, so the grid reloads without the deleted row.
                RadGrid1.Rebind()

        End Select

    End Sub

    ''' <summary>
    ''' Builds each data row's menu values and enables or disables the menu items. The grid's
    ''' DataKeyNames must include PasswordID, DocumentName and DocumentID, or the key lookups below
    ''' fail and fall into the Catch.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid1.ItemDataBound
        Try
            If TypeOf e.Item Is GridDataItem Then

                Dim menu As RadMenu = DirectCast(e.Item.FindControl("RadMenu1"), RadMenu)
                Dim PasswordID As String = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordID").ToString()
                Dim PasswordListID As String = Session("PasswordListID")
                Dim PasswordList As String = Session("PasswordList")
                Dim Title As String = Session("Title")
                Dim DocumentName As String = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("DocumentName").ToString()
                Dim LinkID As String = Session("LinkID")
                Dim DocumentID As String = DirectCast(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("DocumentID").ToString()

                ' LinkID comes from the session rather than the row, so every row carries the same
                ' link value. Field order here must match the indexes read in RadMenu1_ItemClick.
                Dim ReturnedValue As String = PasswordID & "¿" & Title & "¿" & PasswordList & "¿" & PasswordListID & "¿" & DocumentName & "¿" & LinkID & "¿" & DocumentID

                menu.FindItemByText("Edit Properties").Value = ReturnedValue
                menu.FindItemByText("Delete").Value = ReturnedValue

                ' These three checks mirror the ones in Page_Load, applied per row to the Edit
                ' Properties and Delete items.
                If Session("Permission") = "V" Then
                    menu.FindItemByText("Edit Properties").Enabled = False
                    menu.FindItemByText("Delete").Enabled = False
                End If

                If Session("NavigatedFromAdministration") = "True" Then
                    menu.FindItemByText("Edit Properties").Enabled = False
                    menu.FindItemByText("Delete").Enabled = False
                End If

                If Session("PassiveNode") = True Then
                    menu.FindItemByText("Edit Properties").Enabled = False
                    menu.FindItemByText("Delete").Enabled = False
                End If

            End If

        Catch ex As Exception
            ' Errors mentioning an invalid 'Date' go to a dedicated page; anything else is stored
            ' in the session and written to the debug log.
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
                Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error") ' direct to common error page
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The combo's value selects the action. "0" turns paging off. "Save" keeps the current page
    ''' size, so MenuItemText becomes that size, e.g. "20". Any other value is taken as a page size,
    ''' e.g. "50" sets PageSize to 50.
    ''' </summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged
        Dim MenuItemText As String = GridActionsComboBox.SelectedValue

        Select Case MenuItemText
            Case "0"
                RadGrid1.AllowPaging = False
            Case "Save"
                MenuItemText = RadGrid1.PageSize
            Case Else
                RadGrid1.AllowPaging = True
                RadGrid1.PageSize = MenuItemText
        End Select

        ' Saves under the same key Page_Load loads from, passing the chosen page setting.
        Passwordstate.GridSetting.SaveGridSettings("Passwords_PasswordDocuments", Session("ScreenResolution"), RadGrid1, MenuItemText)

        ' The grid goes back to the first page before rebinding, since the current index may not
        ' exist with the new page size.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        ' Resets the combo to its prompt value once the action has been applied.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

        Dim JavaScriptString As String = "displayPopupMessage('Grid Settings Successfully Saved.');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", JavaScriptString.ToString, True)
    End Sub

    ''' <summary>
    ''' Telerik raises this whenever the grid needs data, including after every Rebind call on this
    ''' page.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Get_RadGrid1_Data()
    End Sub

    ''' <summary>
    ''' Loads the documents of the session's current password and formats the Modified column with
    ''' the short date pattern of the user's culture. It falls back to the session's general culture
    ''' when the user culture is an empty string. For example, "en-GB" gives "{0:dd/MM/yyyy}". The
    ''' False argument ignores the machine's user overrides for that culture.
    ''' </summary>
    Protected Sub Get_RadGrid1_Data()
        Dim Datatable As New DataTable
        Datatable = Passwordstate.Document.QueryPasswordDocuments(Session("PasswordID"))
        RadGrid1.DataSource = Datatable

        Dim ModifiedColumn As GridBoundColumn = DirectCast(RadGrid1.Columns.FindByUniqueName("Modified"), GridBoundColumn)
        If Not Session("UserCultureInfo").ToString = "" Then
            Dim info As System.Globalization.DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            ModifiedColumn.DataFormatString = "{0:" & info.ShortDatePattern & "}"
        Else
            Dim info As System.Globalization.DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            ModifiedColumn.DataFormatString = "{0:" & info.ShortDatePattern & "}"
        End If

    End Sub

    ''' <summary>
    ''' Trims the filter menu down to the listed functions. The index moves on only when an item is
    ''' kept, because RemoveAt shifts the following items down into position i.
    ''' </summary>
    Private Sub RadGrid1_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.Init
        Dim FilterMenu As GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0
        While i < FilterMenu.Items.Count
            If FilterMenu.Items(i).Text = "NoFilter" Or FilterMenu.Items(i).Text = "Contains" Or FilterMenu.Items(i).Text = "DoesNotContain" Or _
                FilterMenu.Items(i).Text = "StartsWith" Or FilterMenu.Items(i).Text = "EndsWith" Or FilterMenu.Items(i).Text = "EqualTo" Or _
                FilterMenu.Items(i).Text = "NotEqualTo" Or FilterMenu.Items(i).Text = "GreaterThan" Or FilterMenu.Items(i).Text = "LessThan" Or _
                FilterMenu.Items(i).Text = "GreaterThanOrEqualTo" Or FilterMenu.Items(i).Text = "LessThanOrEqualTo" Then
                i = i + 1
            Else
                FilterMenu.Items.RemoveAt(i)
            End If
        End While
    End Sub

    ''' <summary>
    ''' An AJAX request from the client clears any sorting and grouping and reloads the grid in its
    ''' plain order.
    ''' </summary>
    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        RadGrid1.MasterTableView.SortExpressions.Clear()
        RadGrid1.MasterTableView.GroupByExpressions.Clear()
        RadGrid1.Rebind()
    End Sub

    Protected Sub ReturnPasswordsButton_Click(sender As Object, e As EventArgs) Handles ReturnPasswordsButton.Click
        ' When opened from the passwords home, the folder ID is restored as the current list and
        ' the selected password is dropped before redirecting; otherwise the user goes back to the
        ' list view.
        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            Session("PasswordListID") = Session("PasswordFolderID")
            Session.Remove("PasswordID")
            Response.Redirect("/passwords/shared/default_getscreenwidth.aspx")
        Else
            Response.Redirect("/passwords/shared/viewpasswords.aspx")
        End If
    End Sub

    ''' <summary>
    ''' Sends a document to the browser as a download. The hidden field holds
    ''' "DocumentID¿PasswordPath", e.g. "45¿Servers\Web". The password path is used only in the
    ''' audit text.
    ''' </summary>
    Public Sub OpenDocument()
        Dim DocumentProperties() As String
        Dim DocumentDatatable As New DataTable
        Dim values As String = hiddenDocumentProperties.Value.ToString
        Dim DocumentID As String
        Dim PasswordPath As String

        DocumentProperties = values.Split("¿"c)

        DocumentID = DocumentProperties(0)
        PasswordPath = DocumentProperties(1)

        ' The document is loaded only if it is among the current password's documents; otherwise
        ' the table stays empty and the not-found branch runs.
        If DocumentBelongsToPassword(DocumentID) Then
            DocumentDatatable = Passwordstate.Document.QueryPasswordDocument(DocumentID)
        End If

        If DocumentDatatable.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString
            ' Passing False does not end the response, so execution continues to the Dispose call
            ' below.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else

            For Each DocumentObject As DataRow In DocumentDatatable.Rows

                ' An audit entry is written before any content is sent, naming the user, the
                ' document and the password record.
                Passwordstate.Audit.AddAuditing("Document Viewed", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the document '" & DocumentObject("DocumentName") & "' for the Password record '" & PasswordPath & "' (" & Session("PasswordList") & ").", Session("PasswordListID"), Session("PasswordID"))

                Response.Clear()
                Response.Buffer = True
                Response.AddHeader("Content-Disposition", "attachment; filename=""" + DocumentObject.Item("DocumentName") + """")
                ' The stored content is turned into bytes with the system default encoding and
                ' sent as an attachment named after the document.
                Response.BinaryWrite(Text.Encoding.Default.GetBytes(DocumentObject.Item("DocumentContent")))
                ' Response.End stops request processing here, so only the first row is ever sent
                ' and the lines after it in this branch do not run.
                Response.End()
                Response.Flush()

            Next

        End If

        DocumentDatatable.Dispose()

    End Sub

    ''' <summary>
    ''' Checks membership by comparing trimmed string forms, so " 45" matches "45". A missing ID
    ''' returns False.
    ''' </summary>
    Private Function DocumentBelongsToPassword(DocumentID As String) As Boolean
        Dim PasswordDocuments As DataTable = Passwordstate.Document.QueryPasswordDocuments(Session("PasswordID"))
        Dim Found As Boolean = False
        For Each Row As DataRow In PasswordDocuments.Rows
            If Row("DocumentID").ToString().Trim() = DocumentID.Trim() Then
                Found = True
                Exit For
            End If
        Next
        PasswordDocuments.Dispose()
        Return Found
    End Function

    ''' <summary>
    ''' Deletes a document by name, either from the current password only or from every password
    ''' sharing its LinkID.
    ''' </summary>
    Public Sub DeleteDocument(DocumentName As String)

        ' The sync branch needs the delete-sync flag set and a non-empty LinkID in the session;
        ' otherwise only the current record is touched.
        If Session("SyncLinkedPasswordDeleteStatus") = True And Session("LinkID") <> "" Then ' True was passed as part of querystring, meaning we sync deletes of documents for linked passwords.. in other words if we are deleting from the PasswordList page, delete all the linked password records

            Dim cmd As OleDbCommand
            Dim con As OleDbConnection
            Dim rdr As OleDbDataReader = Nothing
            Dim DatabaseConn As String = ""
            Dim SQL As String
            Dim RecordCount As Integer = 0

            SQL = ""

            con = New Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            cmd = New OleDbCommand(SQL, con)
            Try
                con.Open()

                SQL = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID "
                SQL &= "FROM [Passwords] "
                SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                ' OleDb uses positional "?" markers, so the single parameter added below fills
                ' this one.
                SQL &= "WHERE (Passwords.LinkID = ?)"

                cmd = New OleDbCommand(SQL, con)
                cmd.Parameters.AddWithValue("LinkID", Session("LinkID"))
                rdr = cmd.ExecuteReader

                If rdr.HasRows Then
                    Do While rdr.Read
                        ' The current password shares the LinkID, so it is deleted through this
                        ' loop too; no separate call is needed.
                        Passwordstate.Document.DeleteDocument(rdr("PasswordID"), rdr("PasswordListID"), rdr("Title"), rdr("PasswordList"), DocumentName)
                    Loop
                End If

            Finally
                If rdr IsNot Nothing Then rdr.Dispose()
                cmd.Dispose()
                con.Dispose()
            End Try

        Else
            Passwordstate.Document.DeleteDocument(Session("PasswordID"), Session("PasswordListID"), Session("Title"), Session("PasswordList"), DocumentName)
        End If

    End Sub

    ''' <summary>
    ''' Removes the expand control from rows whose nested Label1 is empty, since there is nothing to
    ''' expand. It also sets the DocumentID column's visibility from the session toggle.
    ''' </summary>
    Protected Sub RadGrid1_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadGrid1.PreRender
        Dim MasterTable As GridTableView = RadGrid1.MasterTableView
        Dim ItemsCollection As GridItem() = MasterTable.GetItems(GridItemType.NestedView)
        For Each nestedViewItem As GridNestedViewItem In ItemsCollection
            Dim Label As Label = DirectCast(nestedViewItem.FindControl("Label1"), Label)
            If Label.Text = "" Then
                Dim parentItem As GridDataItem = nestedViewItem.ParentItem
                Dim Cell As TableCell = parentItem("ExpandColumn")
                Cell.Controls.Clear()
            End If
        Next

        If Session("ShowPasswordListIDs") = True Then
            RadGrid1.MasterTableView.GetColumn("DocumentID").Visible = True
        Else
            RadGrid1.MasterTableView.GetColumn("DocumentID").Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Flips the session flag and rebinds; RadGrid1_PreRender then shows or hides the DocumentID
    ''' column from the new value.
    ''' </summary>
    Protected Sub ToggleIDsButton_Click(sender As Object, e As EventArgs) Handles ToggleIDsButton.Click
        If Session("ShowPasswordListIDs") = True Then
            Session("ShowPasswordListIDs") = False
            RadGrid1.Rebind()
        Else
            Session("ShowPasswordListIDs") = True
            RadGrid1.Rebind()
        End If
    End Sub

End Class
