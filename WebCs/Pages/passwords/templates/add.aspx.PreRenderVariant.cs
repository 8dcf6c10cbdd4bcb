/*
 * Sets up a page for adding a password template: handlers wired in the constructor clear the head
 * literal on every load and, on the first request only, fill the authentication lists and the
 * strength, generator, icon and image combo boxes before rendering.
 */
using System;
using System.Data.SqlClient;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;

public partial class passwords_templates_add : System.Web.UI.Page
{
    public passwords_templates_add()
    {
        Load += Page_Load;
        PreRender += Page_PreRender;
    }

    protected void Page_Load(object sender, EventArgs e)
    {
        litHead.Text = "";
    }

    protected void Page_PreRender(object sender, EventArgs e)
    {
        if (!Page.IsPostBack)
        {
            utilities.BuildAuthenticationRadioList(AuthenticationType);
            utilities.BuildAuthenticationOptionsRadioList(AuthenticationType, AuthenticationPerSession);
            utilities.BuildPasswordStrengthComboBox(PasswordStrengthComboBox); //Password Strengths
            utilities.PopulatePasswordGeneratorComboBox(PasswordGeneratorComboBox); //Password Generator Profiles
            utilities.PopulateIconComboBox(IconComboBox); //Icons
            utilities.PopulateImageComboBoxWithDatabaseImages(ImageComboBox); //Images
            
            // A list with 0 items is hidden, and any other count shows it.
            PasswordList.Visible = (PasswordList.Items.Count == 0) ? false : true;

            ManagedAccountOptionRow.Visible = false;
        }
    }

    protected void AuthenticationType_OnSelectedIndexChanged(object sender, EventArgs e)
    {
        // PreRender skips rebuilding on postbacks, so this handler alone refreshes the options
        // when the selected type changes.
        utilities.BuildAuthenticationOptionsRadioList(AuthenticationType, AuthenticationPerSession);
    }
}
