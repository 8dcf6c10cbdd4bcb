' Builds the Telerik AJAX wiring for the shared passwords page. Each function returning an
' AjaxSetting creates one setting and names the control that starts a partial postback through
' AjaxControlID. It then hands the setting's own UpdatedControls collection to a companion Sub,
' which fills it by calling one small function per target. Each of those functions returns a fresh
' AjaxUpdatedControl carrying a ControlID and, for the search-related settings, an Inline render
' mode. Control always flows from setting builder to collection filler to leaf builders, and no
' object is shared between calls. All identifiers are plain strings that must match control IDs on
' the page.
Imports Telerik.Web.UI
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' DebuggerNonUserCode, used on every member here, marks these builders as non-user code, so a
    ''' debugger with Just My Code enabled steps over them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As AjaxUpdatedControl
        ' The value passes through result before being returned, but the object returned is
        ' exactly the one configured just below.
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        ' ControlID is stored as text and resolved against the page's controls by ID. Renaming
        ' FavoritesPanel in the markup means changing this string and every other FavoritesPanel
        ' literal in this class.
        updated.ControlID = "FavoritesPanel"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Fills a collection owned by the caller instead of returning a new one, so whatever the
    ''' caller's setting already holds is kept and these targets are appended after it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal collection As AjaxUpdatedControlsCollection)
        ' Targets are added in call order: the control29 result goes in first and the
        ' FavoritesPanel target second.
        Dim first As AjaxUpdatedControl = __BuildControl__control29()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control30()
        collection.Add(second)
    End Sub

    ''' <summary>
    ''' Under Telerik's AjaxSetting model, an AJAX request raised by the control named in
    ''' AjaxControlID re-renders every entry of UpdatedControls. For PasswordsPanel those are the
    ''' two targets added by the helper.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "PasswordsPanel"
        ' UpdatedControls belongs to the setting just created, so the helper can only run after
        ' the New. Its additions land directly in the object returned.
        __BuildControl__control28(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' Leaf target for the FavoritesPanel setting. Each call creates a new AjaxUpdatedControl, so
    ''' no instance is ever placed in two collections.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "PasswordsPanel"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Second leaf for the FavoritesPanel setting. It targets FavoritesPanel itself, so the panel
    ''' that raised the request is re-rendered along with PasswordsPanel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "FavoritesPanel"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds PasswordsPanel then FavoritesPanel. Together with the PasswordsPanel setting, this
    ''' keeps FavoritesPanel refreshed whenever either panel posts back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control33()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control34()
        collection.Add(second)
    End Sub

    ''' <summary>
    ''' Setting triggered by FavoritesPanel. Its targets come only from the collection helper, which
    ''' adds PasswordsPanel and FavoritesPanel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "FavoritesPanel"
        __BuildControl__control32(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' First of two grid targets for the OneTimeAccessButton setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Second grid target for OneTimeAccessButton. Its list holds SearchPasswordsGrid and
    ''' FavoritePasswordsGrid but not RecentPasswordsGrid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "FavoritePasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Two entries in order, search grid first and favorites grid second. A request from
    ''' OneTimeAccessButton therefore leaves RecentPasswordsGrid as it was rendered before.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control36(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control37()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control38()
        collection.Add(second)
    End Sub

    ''' <summary>
    ''' Setting triggered by OneTimeAccessButton. The button itself is not among the targets, so it
    ''' is not re-rendered by its own request.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "OneTimeAccessButton"
        __BuildControl__control36(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' First of three password-grid targets used by the SearchPasswordsGrid setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' FavoritePasswordsGrid target. The same ControlID literal appears in several builders, and
    ''' each copy must track the control's ID independently.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "FavoritePasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' RecentPasswordsGrid target, added only by the three grid settings; none of the button
    ''' settings above adds it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RecentPasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Three targets in order: search, favorites, recent. This is the same list the
    ''' FavoritePasswordsGrid and RecentPasswordsGrid settings build.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control40(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control41()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control42()
        collection.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control43()
        collection.Add(third)
    End Sub

    ''' <summary>
    ''' Setting triggered by SearchPasswordsGrid. For example, a paging or command request from this
    ''' grid re-renders all three password grids, including SearchPasswordsGrid itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SearchPasswordsGrid"
        __BuildControl__control40(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' First target of the FavoritePasswordsGrid setting. Like every leaf, it is a separate
    ''' instance from the matching target built for SearchPasswordsGrid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' FavoritePasswordsGrid appears here both as a target and, below, as the trigger, so the grid
    ''' re-renders on its own requests.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "FavoritePasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' RecentPasswordsGrid target for the FavoritePasswordsGrid setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RecentPasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Same search, favorites, recent order as the other grid settings, built from this group's own
    ''' leaf functions.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control46()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control47()
        collection.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control48()
        collection.Add(third)
    End Sub

    ''' <summary>
    ''' Setting triggered by FavoritePasswordsGrid. A request from it refreshes the search and
    ''' recent grids as well.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "FavoritePasswordsGrid"
        __BuildControl__control45(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' Search grid target for the RecentPasswordsGrid setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Favorites grid target for the RecentPasswordsGrid setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "FavoritePasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' RecentPasswordsGrid targets itself, matching the self-refresh pattern of the other two grid
    ''' settings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RecentPasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds the three password grids in the same order as the other grid settings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control51()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control52()
        collection.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control53()
        collection.Add(third)
    End Sub

    ''' <summary>
    ''' Setting triggered by RecentPasswordsGrid. With the two settings above, it means a request
    ''' from any one of the three password grids re-renders all three.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RecentPasswordsGrid"
        __BuildControl__control50(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' First host-grid target. Host grids form their own group, separate from the password grids.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchHostsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' RecentHostsGrid target. It appears only in this group, so the password-related triggers here
    ''' never refresh it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RecentHostsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Two host grids in order, search first and recent second.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control55(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control56()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control57()
        collection.Add(second)
    End Sub

    ''' <summary>
    ''' Setting triggered by SearchHostsGrid. A request from it re-renders SearchHostsGrid and
    ''' RecentHostsGrid but none of the password grids or panels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SearchHostsGrid"
        __BuildControl__control55(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' Search grid target for the AddAuditLink setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Favorites grid target for AddAuditLink. As with OneTimeAccessButton, RecentPasswordsGrid is
    ''' not included.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "FavoritePasswordsGrid"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds the search and favorites password grids, in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control59(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control60()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control61()
        collection.Add(second)
    End Sub

    ''' <summary>
    ''' Setting triggered by AddAuditLink. The link is not among its own targets, so only the two
    ''' grids re-render.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "AddAuditLink"
        __BuildControl__control59(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' PasswordsPanel target for the setting whose AjaxControlID is multiple.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "PasswordsPanel"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' FavoritesPanel target for the multiple setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "FavoritesPanel"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds both panels, PasswordsPanel then FavoritesPanel: the same pair the panel-triggered
    ''' settings refresh.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control63(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control64()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control65()
        collection.Add(second)
    End Sub

    ''' <summary>
    ''' The trigger ID is the literal multiple and is resolved like any other ID. A request from
    ''' that control re-renders both panels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "multiple"
        __BuildControl__control63(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' TheValue target for the GetValueButton setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "TheValue"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' hiddenPasswordField target. Re-rendering it lets a value set on the server during the
    ''' request reach the page without a full postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "hiddenPasswordField"
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds TheValue then hiddenPasswordField. These two are listed only under GetValueButton.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control67(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control68()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control69()
        collection.Add(second)
    End Sub

    ''' <summary>
    ''' Setting triggered by GetValueButton. Its targets are the two value fields and none of the
    ''' grids or panels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GetValueButton"
        __BuildControl__control67(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' First builder to set a render mode. Earlier targets keep the default; these get Inline.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        ' With Inline, the wrapper placed around the target during AJAX updates renders as a span
        ' instead of a div, so the target stays in line with neighbouring elements.
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' EraseButton target with Inline rendering, so the button keeps its in-line position next to
    ''' the search controls after refresh.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "EraseButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' SearchButton is listed as a target of its own setting, so the button re-renders after the
    ''' request it starts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds the grid, EraseButton and SearchButton, in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control72()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control73()
        collection.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control74()
        collection.Add(third)
    End Sub

    ''' <summary>
    ''' Setting triggered by SearchButton. Example: clicking it refreshes SearchPasswordsGrid,
    ''' EraseButton and SearchButton, while RadComboBox1 is not in this list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SearchButton"
        __BuildControl__control71(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' Search grid target for the RadComboBox1 setting, again rendered Inline.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' EraseButton target for the RadComboBox1 setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "EraseButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' RadComboBox1 is a target of its own setting, so its rendered state is replaced after each
    ''' request it raises.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadComboBox1"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds the grid, EraseButton and RadComboBox1, in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control76(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control77()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control78()
        collection.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control79()
        collection.Add(third)
    End Sub

    ''' <summary>
    ''' Setting triggered by RadComboBox1. Its target list matches the EraseButton setting's list,
    ''' in reverse order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadComboBox1"
        __BuildControl__control76(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' Host search grid target, rendered Inline like the rest of the search group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchHostsGrid"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' EraseButton2 belongs to the host search group, just as EraseButton belongs to the password
    ''' search group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "EraseButton2"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' SearchHostsTextbox target. The textbox re-renders on its own requests.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchHostsTextbox"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds SearchHostsGrid, EraseButton2 and SearchHostsTextbox, in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control82()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control83()
        collection.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control84()
        collection.Add(third)
    End Sub

    ''' <summary>
    ''' Setting triggered by SearchHostsTextbox. It refreshes only host search controls and never
    ''' RecentHostsGrid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SearchHostsTextbox"
        __BuildControl__control81(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' RadComboBox1 target for the EraseButton setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadComboBox1"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' EraseButton re-renders itself when clicked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "EraseButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' SearchPasswordsGrid target, so the grid's contents re-render after an erase request.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds RadComboBox1, EraseButton and SearchPasswordsGrid: the three targets of the
    ''' RadComboBox1 setting, in reverse order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control87()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control88()
        collection.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control89()
        collection.Add(third)
    End Sub

    ''' <summary>
    ''' Setting triggered by EraseButton. Clicking it re-renders the combo box, the button and the
    ''' password search grid together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "EraseButton"
        __BuildControl__control86(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    ''' <summary>
    ''' SearchHostsTextbox target for the EraseButton2 setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchHostsTextbox"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' EraseButton2 re-renders itself on its own request.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "EraseButton2"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Host search grid target, completing the same three-control set the SearchHostsTextbox
    ''' setting uses.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As AjaxUpdatedControl
        Dim result As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SearchHostsGrid"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    ''' <summary>
    ''' Adds the textbox, EraseButton2 and SearchHostsGrid: the SearchHostsTextbox setting's targets
    ''' in reverse order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control91(ByVal collection As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control92()
        collection.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control93()
        collection.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control94()
        collection.Add(third)
    End Sub

    ''' <summary>
    ''' Setting triggered by EraseButton2. Example: a click re-renders SearchHostsTextbox,
    ''' EraseButton2 and SearchHostsGrid, but not RadComboBox1, RecentHostsGrid or any password
    ''' grid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As AjaxSetting
        Dim result As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "EraseButton2"
        __BuildControl__control91(setting.UpdatedControls)
        result = setting
        Return result
    End Function

End Class
End Namespace
