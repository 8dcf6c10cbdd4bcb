Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Each AjaxUpdatedControl builder here follows one shape: create a fresh instance, set
    ''' ControlID to the server ID of the control to re-render, and return it by assigning to the
    ''' function name. DebuggerNonUserCode makes the debugger step over the method. This one names
    ''' RadGrid1 for the ListAdminActionsComboBox2 setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ' ControlID is a plain string matched against a server control ID, so it must equal the
        ' grid's ID exactly. Nothing here checks that the control exists, and a rename elsewhere
        ' is not picked up.
        tempCtrl.ControlID = "RadGrid1"

        ctrl = tempCtrl
        __BuildControl__control77 = ctrl
    End Function

    ''' <summary>
    ''' Builds the PasswordListTitle entry. It is the third item added to the
    ''' ListAdminActionsComboBox2 update list, after the control from __BuildControl__control76 and
    ''' RadGrid1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "PasswordListTitle"

        ctrl = tempCtrl
        __BuildControl__control78 = ctrl
    End Function

    ''' <summary>
    ''' Builds the GridHeaderInformation entry, the fourth item in the same update list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "GridHeaderInformation"

        ctrl = tempCtrl
        __BuildControl__control79 = ctrl
    End Function

    ''' <summary>
    ''' Builds the APIInformation entry, the fifth and last item in the ListAdminActionsComboBox2
    ''' update list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "APIInformation"

        ctrl = tempCtrl
        __BuildControl__control80 = ctrl
    End Function

    ''' <summary>
    ''' Fills the update list for the ListAdminActionsComboBox2 setting with five controls, in call
    ''' order: the one from __BuildControl__control76, then RadGrid1, PasswordListTitle,
    ''' GridHeaderInformation and APIInformation. The collection is passed in rather than returned,
    ''' so the items go straight into the setting's own UpdatedControls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control75(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        ' __ctrl1 is reused for every item. Each Add takes the instance built just before it, so
        ' the local never has to hold more than one control.
        __ctrl1 = Me.__BuildControl__control76()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control77()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control78()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control79()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control80()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the AJAX setting whose initiator is ListAdminActionsComboBox2. When that control
    ''' posts back through the manager, the controls listed in UpdatedControls are the ones sent
    ''' back and re-rendered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "ListAdminActionsComboBox2"
        ' UpdatedControls is filled before the setting is returned. The setting is therefore
        ' complete when __BuildControl__control15 adds it to the manager's AjaxSettings.
        Me.__BuildControl__control75(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control74 = ctrl
    End Function

    ''' <summary>
    ''' RadGrid1 again, as a new object. Each setting gets its own AjaxUpdatedControl instances, so
    ''' changing one setting's list never changes another's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RadGrid1"

        ctrl = tempCtrl
        __BuildControl__control83 = ctrl
    End Function

    ''' <summary>
    ''' Names PasswordsRecords as the second control refreshed by the GridActionsComboBox setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "PasswordsRecords"

        ctrl = tempCtrl
        __BuildControl__control84 = ctrl
    End Function

    ''' <summary>
    ''' Update list for GridActionsComboBox, two items: RadGrid1 and PasswordsRecords.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control83()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control84()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting with GridActionsComboBox as initiator. A postback from that control refreshes the
    ''' grid and PasswordsRecords.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "GridActionsComboBox"
        Me.__BuildControl__control82(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control81 = ctrl
    End Function

    ''' <summary>
    ''' RadGrid1 entry for the GridActionsComboBox2 setting. It is a separate object from the one
    ''' used for GridActionsComboBox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RadGrid1"

        ctrl = tempCtrl
        __BuildControl__control87 = ctrl
    End Function

    ''' <summary>
    ''' PasswordsRecords entry for the GridActionsComboBox2 setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "PasswordsRecords"

        ctrl = tempCtrl
        __BuildControl__control88 = ctrl
    End Function

    ''' <summary>
    ''' Same two targets as the GridActionsComboBox list, built from separate instances. Editing one
    ''' of these lists leaves the other unchanged, so both must be kept in step by hand if they are
    ''' meant to match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control87()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control88()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting for GridActionsComboBox2, with the same targets as GridActionsComboBox: RadGrid1
    ''' then PasswordsRecords.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "GridActionsComboBox2"
        Me.__BuildControl__control86(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control85 = ctrl
    End Function

    ''' <summary>
    ''' RecentActivityPanel entry, first target of the GridActionsComboBox3 setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RecentActivityPanel"

        ctrl = tempCtrl
        __BuildControl__control91 = ctrl
    End Function

    ''' <summary>
    ''' RecentActivityRecords entry, second target of the GridActionsComboBox3 setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RecentActivityRecords"

        ctrl = tempCtrl
        __BuildControl__control92 = ctrl
    End Function

    ''' <summary>
    ''' Update list for GridActionsComboBox3. Unlike the other two combo box settings, it holds
    ''' RecentActivityPanel and RecentActivityRecords and does not include RadGrid1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control90(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control91()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control92()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting for GridActionsComboBox3. A postback from it re-renders only the recent activity
    ''' controls, not the grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "GridActionsComboBox3"
        Me.__BuildControl__control90(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control89 = ctrl
    End Function

    ''' <summary>
    ''' MainPanel entry, the only control refreshed by the setting whose initiator ID is "multiple".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "MainPanel"

        ctrl = tempCtrl
        __BuildControl__control95 = ctrl
    End Function

    ''' <summary>
    ''' One-item update list: MainPanel alone.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control94(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control95()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' The initiator ID is the literal string "multiple". Like every AjaxControlID, it must match a
    ''' server control ID for the setting to take effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "multiple"
        Me.__BuildControl__control94(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control93 = ctrl
    End Function

    ''' <summary>
    ''' From here on, every updated control sets UpdatePanelRenderMode to Inline; the earlier
    ''' entries keep the default. Inline renders the wrapping panel as an inline element instead of
    ''' a block one, which keeps the refreshed control in line with its neighbours. This entry
    ''' re-renders SearchButton itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "SearchButton"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control98 = ctrl
    End Function

    ''' <summary>
    ''' EraseButton entry in the SearchButton update list, also rendered inline.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "EraseButton"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control99 = ctrl
    End Function

    ''' <summary>
    ''' RadGrid1 entry for the SearchButton setting, rendered inline. The RadGrid1 entries in the
    ''' combo box settings above use the default mode instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RadGrid1"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control100 = ctrl
    End Function

    ''' <summary>
    ''' Update list for SearchButton: the button itself, EraseButton and RadGrid1, in that order.
    ''' Listing the initiator among its own targets means its markup is replaced by the AJAX
    ''' response as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control97(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control98()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control99()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control100()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting with SearchButton as initiator. A click posts back through the manager and refreshes
    ''' the three controls listed in __BuildControl__control97.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "SearchButton"
        Me.__BuildControl__control97(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control96 = ctrl
    End Function

    ''' <summary>
    ''' RadComboBox1 entry for the EraseButton setting, rendered inline. This re-renders the search
    ''' text box when an erase is posted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RadComboBox1"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control103 = ctrl
    End Function

    ''' <summary>
    ''' EraseButton entry in its own setting's update list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "EraseButton"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control104 = ctrl
    End Function

    ''' <summary>
    ''' RadGrid1 entry for the EraseButton setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RadGrid1"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control105 = ctrl
    End Function

    ''' <summary>
    ''' Update list for EraseButton: RadComboBox1, EraseButton and RadGrid1. Unlike the SearchButton
    ''' list, it includes the text box but not SearchButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control102(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control103()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control104()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control105()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting with EraseButton as initiator, which refreshes the three controls from
    ''' __BuildControl__control102.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "EraseButton"
        Me.__BuildControl__control102(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control101 = ctrl
    End Function

    ''' <summary>
    ''' RadComboBox1 entry in its own setting's update list, so the text box is re-rendered after
    ''' its own change posts back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RadComboBox1"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control108 = ctrl
    End Function

    ''' <summary>
    ''' EraseButton entry for the RadComboBox1 setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "EraseButton"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control109 = ctrl
    End Function

    ''' <summary>
    ''' RadGrid1 entry for the RadComboBox1 setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RadGrid1"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control110 = ctrl
    End Function

    ''' <summary>
    ''' Same three targets as the EraseButton list, as separate instances. Example: the user edits
    ''' RadComboBox1; AutoPostBack on the text box sends an AJAX request, and RadComboBox1,
    ''' EraseButton and RadGrid1 are re-rendered while SearchButton is not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control107(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control108()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control109()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control110()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting that makes RadComboBox1 an AJAX initiator. This is what turns the text box's
    ''' AutoPostBack into a partial update instead of a full page postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "RadComboBox1"
        Me.__BuildControl__control107(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control106 = ctrl
    End Function

    ''' <summary>
    ''' ShowAllPLButton entry in its own setting's update list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "ShowAllPLButton"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control113 = ctrl
    End Function

    ''' <summary>
    ''' PasswordListsListBox entry for the ShowAllPLButton setting, rendered inline.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "PasswordListsListBox"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control114 = ctrl
    End Function

    ''' <summary>
    ''' Update list for ShowAllPLButton: the button itself and PasswordListsListBox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control112(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control113()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control114()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting with ShowAllPLButton as initiator, which refreshes itself and the list box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "ShowAllPLButton"
        Me.__BuildControl__control112(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control111 = ctrl
    End Function

    ''' <summary>
    ''' FavoritePasswordList entry, used as the only target of its own setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "FavoritePasswordList"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control117 = ctrl
    End Function

    ''' <summary>
    ''' One-item update list. The initiator is also its sole target, so a postback from it refreshes
    ''' nothing else on the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control117()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting where FavoritePasswordList both starts the request and receives the update.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "FavoritePasswordList"
        Me.__BuildControl__control116(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control115 = ctrl
    End Function

    ''' <summary>
    ''' RadGrid2 entry, rendered inline. Of the settings built from __BuildControl__control74
    ''' onward, this is the only one that targets RadGrid2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        tempCtrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        tempCtrl.ControlID = "RadGrid2"
        tempCtrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        ctrl = tempCtrl
        __BuildControl__control120 = ctrl
    End Function

    ''' <summary>
    ''' One-item update list holding RadGrid2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control119(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control120()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Setting with RefreshAuditingButton as initiator. A click refreshes RadGrid2 only, without
    ''' re-rendering the button itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        Dim tempCtrl As Global.Telerik.Web.UI.AjaxSetting

        tempCtrl = New Global.Telerik.Web.UI.AjaxSetting()
        tempCtrl.AjaxControlID = "RefreshAuditingButton"
        Me.__BuildControl__control119(tempCtrl.UpdatedControls)

        ctrl = tempCtrl
        __BuildControl__control118 = ctrl
    End Function

    ''' <summary>
    ''' Fills the manager's AjaxSettings with 26 settings in fixed call order. The first fifteen
    ''' come from __BuildControl__control16 through __BuildControl__control67; the last eleven are
    ''' the settings built from __BuildControl__control74 onward. A new setting needs both a builder
    ''' and an Add here, or it never reaches the manager.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl1 = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control23()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control27()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control30()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control34()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control38()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control41()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control45()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control49()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control52()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control55()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control58()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control61()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control64()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control67()
        __ctrl.Add(__ctrl1)
        ' The eleven settings assembled above start here, in the order ListAdminActionsComboBox2,
        ' the three GridActionsComboBox settings, "multiple", SearchButton, EraseButton,
        ' RadComboBox1, ShowAllPLButton, FavoritePasswordList and RefreshAuditingButton.
        __ctrl1 = Me.__BuildControl__control74()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control81()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control85()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control89()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control93()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control96()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control101()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control106()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control111()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control115()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control118()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Creates the page's single RadAjaxManager and configures it in order: skin, ID, timeout
    ''' attribute, client events, then all AJAX settings. Every initiator/target pairing above is
    ''' attached to the page through this manager.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager

        ctrl = New Global.Telerik.Web.UI.RadAjaxManager()
        ' The page field is set before configuration. Code reading Me.RadAjaxManager1 sees the
        ' same instance that is configured below.
        Me.RadAjaxManager1 = ctrl
        ' The style sheet skin is applied before the ID and other properties. Values set
        ' afterwards take precedence over skin values for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        ' AsyncPostBackTimeout is passed as a raw string attribute through IAttributeAccessor, not
        ' through a typed property. The value "3600" is neither parsed nor range-checked at this
        ' point.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' Client-side event handlers are attached from __BuildControl__control14 before the
        ' server-side settings are added.
        Me.__BuildControl__control14(ctrl.ClientEvents)
        ' Loads all 26 initiator-to-target settings into this manager. Without this call, none of
        ' the AjaxSetting objects built above is attached to the page.
        Me.__BuildControl__control15(ctrl.AjaxSettings)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31972, 9710, False})
        __BuildControlRadAjaxManager1 = ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal: a CR LF pair (ChrW(13), ChrW(10)) followed by eight spaces, which keeps
    ''' the markup's line break and indent in the rendered HTML.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41682, 10, True})
        __BuildControl__control121 = ctrl
    End Function

    ''' <summary>
    ''' Same CR LF and eight-space literal, emitted at a different point in the control tree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41798, 10, True})
        __BuildControl__control122 = ctrl
    End Function

    ''' <summary>
    ''' Static markup that opens the page container, a padding container, a borderless table row, a
    ''' 99% wide top-aligned cell and an inner div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' None of these six elements is closed in this literal. Content rendered after it has to
        ' close them in matching order, so reordering the surrounding controls breaks the nesting.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <div id=""paddingContainer"" class=""paddingContainer"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <table border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td style=""width: 99%; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41932, 333, True})
        __BuildControl__control123 = ctrl
    End Function

    ''' <summary>
    ''' Despite the field name, this builds a RadTextBox, and Me.RadComboBox1 holds that text box.
    ''' The same ID is both an AJAX initiator and an update target in the settings above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadComboBox1() As Global.Telerik.Web.UI.RadTextBox
        Dim ctrl As Global.Telerik.Web.UI.RadTextBox

        ctrl = New Global.Telerik.Web.UI.RadTextBox()
        Me.RadComboBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadComboBox1"
        ' 360.0R is a Double pixel width. LoadingAnimation and SearchButton are both placed at
        ' left: 362px, two pixels more than this width.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(360.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Filter is set as a raw attribute with the value "Contains"; no typed property is used
        ' for it here.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Filter", "Contains")
        ctrl.Skin = "Metro"
        ' AutoPostBack makes a value change post back. Because RadComboBox1 is the initiator of
        ' the __BuildControl__control106 setting, that postback goes through the manager and
        ' refreshes RadComboBox1, EraseButton and RadGrid1.
        ctrl.AutoPostBack = True
        ' The client handler is named by string only. A page script function called
        ' showHideLoadingAnimation must exist under exactly this name, and nothing here checks
        ' that it does.
        ctrl.ClientEvents.OnValueChanged = "showHideLoadingAnimation"
        ' TabIndex is a Short property, hence the explicit conversion of 0.
        ctrl.TabIndex = CType(0, Short)
        ' Height is 24px; SearchButton is placed at top 24px and LoadingAnimation at top 25px.
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(24.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42265, 219, False})
        __BuildControlRadComboBox1 = ctrl
    End Function

    ''' <summary>
    ''' CR LF plus 24 spaces of indentation between the text box and the loading image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42484, 26, True})
        __BuildControl__control124 = ctrl
    End Function

    ''' <summary>
    ''' Builds the loading image. It starts hidden and sits at nearly the same spot as SearchButton:
    ''' top 25px against 24px, with the same left of 362px.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLoadingAnimation() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.LoadingAnimation = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LoadingAnimation"
        ' Border style none and width 0px are both set, so no border is drawn whatever the skin
        ' applied above says.
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The "~/" prefix is an application-relative path, resolved against the application root
        ' when rendered.
        ctrl.ImageUrl = "~/images/loading.gif"
        ' The whole inline style is set as one raw attribute string. display: none keeps the image
        ' invisible until client script changes that style.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; top: 25px; left: 362px; display: none;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42510, 184, False})
        __BuildControlLoadingAnimation = ctrl
    End Function

    ''' <summary>
    ''' Another CR LF plus 24-space separator, here between the loading image and the search button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42694, 26, True})
        __BuildControl__control125 = ctrl
    End Function

    ''' <summary>
    ''' Builds the search ImageButton. It is the initiator of the __BuildControl__control96 setting
    ''' and is also listed among that setting's own update targets.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        Me.SearchButton = ctrl
        ' The skin is applied before the explicit border, image and style values below, so those
        ' values take precedence over skin values for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButton"
        ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Application-relative image path for the button face, resolved like the loading image
        ' URL.
        ctrl.ImageUrl = "~/images/black-search-16.png"
        ' Absolute position top 24px, left 362px: the same left as LoadingAnimation and one pixel
        ' higher. The two elements overlap when both are visible.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; top: 24px; left: 362px;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42720, 179, False})
        __BuildControlSearchButton = ctrl
    End Function
End Class
End Namespace
