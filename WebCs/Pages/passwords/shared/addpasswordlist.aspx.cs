using System;
using System.Collections.Generic;
using System.Security.Cryptography;
using System.Web.UI;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;

/// <summary>
/// Code-behind of ~/passwords/shared/addpasswordlist.aspx (part 006, served by the generated class ASP.passwords_shared_addpasswordlist_aspx):
/// adds a shared Password List under the tree node the page was opened from (?NodeID=), with its API Key settings.
/// </summary>
public class passwords_Shared_addpasswordlist : PasswordListSettingsPage
{
    protected TextBox HiddenSelectedTreeNode, APIKey, APIAllowedIPRanges;
    protected LinkButton SaveAddButton, GenerateNewKeyButton;
    protected Label Label2;
    protected CheckBox API_RetrievePasswords, API_UpdatePasswords, API_AddPasswords, API_RetrieveHistory, API_ReturnBlankPasswords, API_ReturnBlankPasswordsGenericFields;
    protected RadPageView APIKeyPage;

    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
        Load += Page_Load;
        SaveButton.Click += SaveButton_Click;
        SaveAddButton.Click += SaveButton_Click;
        GenerateNewKeyButton.Click += GenerateNewKeyButton_Click;
    }

    protected void Page_Load(object sender, EventArgs e)
    {
        if (Page.IsPostBack) return;
        Common.QuerySessionStatus(Page.Request.Url.AbsolutePath);
        FillLists();
        PasswordStrengthComboBox.SelectedValue = "1";
        PasswordGeneratorComboBox.SelectedValue = "0";
    }

    /// <summary>Puts a new random API key (32 hexadecimal characters) into APIKey.</summary>
    protected void GenerateNewKeyButton_Click(object sender, EventArgs e)
    {
        byte[] key = new byte[16];
        RandomNumberGenerator.Create().GetBytes(key);
        APIKey.Text = BitConverter.ToString(key).Replace("-", "").ToLower();
    }

    /// <summary>
    /// Adds the list (the signed-in user becomes its Administrator), then PasswordListSaved() of the page's script refreshes the tree:
    /// Save goes on to the new list, Save &amp; Add Another keeps the page for the next list.
    /// </summary>
    protected void SaveButton_Click(object sender, EventArgs e)
    {
        if (!Page.IsValid) return;
        Dictionary<string, object> settings = ReadSettings();
        string node = HiddenSelectedTreeNode.Text != "" ? HiddenSelectedTreeNode.Text : Request.QueryString["NodeID"];
        int passwordListID = Passwordstate.PasswordList.AddPasswordList(node, settings);
        Session["PasswordListID"] = passwordListID;
        bool addAnother = sender == SaveAddButton;
        ScriptManager.RegisterStartupScript(this, GetType(), "PasswordListSaved",
            "PasswordListSaved(" + passwordListID + ", " + (addAnother ? "false" : "true") + ", " + settings["AuthenticationType"] + ");", true);
        if (!addAnother) return;
        PopUpMessage.InnerText = "Password List '" + PasswordList.Text + "' added.";
        PasswordList.Text = Description.Text = "";
    }
}
