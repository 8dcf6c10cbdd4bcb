/*
 * Applies Active Directory account actions to the account named in the page's user name box, and
 * lets the user show, hide and generate values for six generic password fields.
 * ProcessActiveDirectoryActions binds with privileged credentials passed to it and finds the
 * account through an escaped sAMAccountName filter. It then commits each action whose checkbox is
 * ticked and writes a success or failure audit entry. Each of the six fields has a visibility
 * handler that flips its textbox between masked and plain text and audits only the reveal. Each
 * also has a generate handler that puts a new value into the field and into the shared
 * CopyClipboard control. Audit text and the list and record IDs come from session keys such as
 * FirstName, Surname, UserID, PasswordList, PasswordListID, PasswordID and AccessReason.
 */
using System;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Data.SqlClient;
using System.DirectoryServices;
using System.IO;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

public partial class passwords_Shared_editpassword : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    /// <summary>
    /// Returns true only when every ticked action has been committed and the success audit has been
    /// written. Any exception is caught, audited as "Password Reset Failed", and becomes a false
    /// result plus a client-side error message. The third parameter is the password of the
    /// privileged account used to bind.
    /// </summary>
    public bool ProcessActiveDirectoryActions(string FQDN, string PrivilegedAccountUserName, string PrivilegedAccountPasswword)
    {
        bool success = false;
        string flags = "";
        bool returnValue = false;
        success = false;
        flags = "";
        string impersonatedUserName = "";
        string userString = UserName.Text;
        string[] userNameArray = userString.Split('\\');
        impersonatedUserName = userNameArray[userNameArray.Length - 1];
        try
        {
            // The list of requested actions is built before any directory work so that the catch
            // block can still name them if binding or searching throws. Each entry ends with ", ",
            // which is trimmed before auditing.
            if (UnlockAccountCheckbox.Checked == true)
            {
                flags = flags + "Unlock Account, ";
            }

            if (ChangePasswordFirstLoginCheckbox.Checked == true)
            {
                flags = flags + "Change Password Next Logon, ";
            }

            if (DisableAccountCheckbox.Checked == true)
            {
                flags = flags + "Disable Account, ";
            }

            if (EnableAccountCheckbox.Checked == true)
            {
                flags = flags + "Enable Account, ";
            }

            // The bind entry is disposed when the using block ends, including when an exception
            // leaves it early.
            using (DirectoryEntry AuthenticationEntry = new DirectoryEntry("LDAP://" + FQDN, PrivilegedAccountUserName, PrivilegedAccountPasswword, AuthenticationTypes.Secure))
            {
            
                DirectorySearcher Searcher = new DirectorySearcher(AuthenticationEntry);
                // Escaping stops characters such as *, ( and ) in the typed name from widening or
                // breaking the filter, so the search matches only that exact account name.
                Searcher.Filter = "(SAMAccountName=" + EscapeLdapFilterValue(impersonatedUserName) + ")";
                Searcher.PropertiesToLoad.Add("cn");

                SearchResult SearchResult = null;

                // FindOne returns the first match or null. With no match, the next line throws and
                // control moves to the catch block, which records the failure.
                SearchResult = Searcher.FindOne();

                DirectoryEntry User = SearchResult.GetDirectoryEntry();

                User.AuthenticationType = AuthenticationTypes.Secure;

                // Each action commits on its own. If a later action throws, the earlier ones stay
                // written in the directory, yet the failure audit lists the whole set of requested
                // actions.
                if (UnlockAccountCheckbox.Checked == true)
                {
                    // To Unlock a Locked Out Account, we just need to set the LockOutTime property to a value of 0
                    User.Properties["LockOutTime"].Value = 0;

                    User.CommitChanges();
                }

                if (ChangePasswordFirstLoginCheckbox.Checked == true)
                {
                    // Setting pwdLastSet to 0 marks the password as expired, so the user must pick
                    // a new one at the next logon.
                    User.InvokeSet("pwdLastSet", new object[] { 0 });
                    User.CommitChanges();
                }

                // Disable and Enable each change only the ACCOUNTDISABLE bit of userAccountControl,
                // so any other flags already on the account are kept. If both boxes are ticked,
                // Enable runs last and wins.
                if (DisableAccountCheckbox.Checked == true)
                {
                    // Example: a userAccountControl value of 512 becomes 512 | 2 = 514. A value
                    // that already has the bit set is unchanged.
                    User.Properties["userAccountControl"].Value = Conversions.ToInteger(User.Properties["userAccountControl"].Value) | 2;
                    User.CommitChanges();
                }

                // Example: 514 & ~2 gives 512, and a value without the bit, such as 512, stays
                // 512.
                if (EnableAccountCheckbox.Checked == true)
                {
                    // Clearing the ACCOUNTDISABLE bit (2) leaves the account enabled.
                    User.Properties["userAccountControl"].Value = Conversions.ToInteger(User.Properties["userAccountControl"].Value) & ~2;
                    User.CommitChanges();
                }

                success = true;

                // Drops the trailing ", " left by the last action, so "Unlock Account, Enable
                // Account, " becomes "Unlock Account, Enable Account". With no box ticked, flags
                // stays empty and the audit shows ''.
                if (flags.Length > 1)
                {
                    flags = Strings.Left(flags, flags.Length - 2);
                }

                // The success text names the acting user from the session, the actions, the record
                // title, the password list and the domain. AddAuditing then files it under the
                // list and record IDs read from the session.
                string ChangeDescription = Session["FirstName"] + " " + Session["Surname"] + " (" + Session["UserID"] + ") successfully processed the Active Directory & Windows Action(s) '" + flags + "' for the password '" + Title_Field.Text + "' (" + Session["PasswordList"] + ") with the Active Directory domain '" + FQDN + "'.";
                Passwordstate.Audit.AddAuditing("Password Reset Successful", ChangeDescription, Conversions.ToInteger(Session["PasswordListID"]), Conversions.ToInteger(Session["PasswordID"]));

                // Releases the found user entry and the searcher. The bind entry itself is closed
                // by the using block.
                User.Close();
                User = null;
                SearchResult = null;
                Searcher.Dispose();
                Searcher = null;
    
            }
        }
        catch (Exception ex)
        {
            // Uses the same trimming as the success path so both audits list actions in one form.
            // The exception message is appended to record the cause.
            if (flags.Length > 1)
            {
                flags = Strings.Left(flags, flags.Length - 2);
            }
            string ChangeDescription = "";
            ChangeDescription = Session["FirstName"] + " " + Session["Surname"] + " (" + Session["UserID"] + ") failed to process the Active Directory & Windows Action(s) '" + flags + "' for the password '" + Title_Field.Text + "' (" + Session["PasswordList"] + ") with the Active Directory domain '" + FQDN + "'. Error = " + ex.Message.ToString();
            Passwordstate.Audit.AddAuditing("Password Reset Failed", ChangeDescription, Conversions.ToInteger(Session["PasswordListID"]), Conversions.ToInteger(Session["PasswordID"]));
            success = false;
        }

        // On failure, queues a startup call to the client function ShowVerifyStatus through
        // ScriptManager, which works for both full and partial postbacks. Details are left to the
        // audit entry.
        if (success == false)
        {
            string script = "ShowVerifyStatus('Error Occurred - Please check Auditing data for more information.');";
            ScriptManager.RegisterStartupScript(this, GetType(), "ShowMessage", script, true);
        }
   
        returnValue = success;
        return returnValue;
    }

    /// <summary>
    /// Escapes the characters that carry meaning inside an LDAP filter value as a backslash plus
    /// two hex digits and copies every other character unchanged. Example: "a*b(c)" becomes
    /// "a\2ab\28c\29". Null or empty input is returned as it is.
    /// </summary>
    private static string EscapeLdapFilterValue(string value)
    {
        if (string.IsNullOrEmpty(value))
        {
            return value;
        }

        System.Text.StringBuilder builder = new System.Text.StringBuilder();
        foreach (char ch in value)
        {
            switch (ch)
            {
                // The backslash itself must be escaped because it starts every escape sequence.
                // Left raw, a backslash in a name would be read as the start of one.
                case '\\':
                    builder.Append("\\5c");
                    break;
                case '*':
                    builder.Append("\\2a");
                    break;
                case '(':
                    builder.Append("\\28");
                    break;
                case ')':
                    builder.Append("\\29");
                    break;
                case '\0':
                    builder.Append("\\00");
                    break;
                default:
                    builder.Append(ch);
                    break;
            }
        }
        return builder.ToString();
    }

    /// <summary>
    /// Toggles GenericField1Password between masked and plain text. Hiding is not audited, while
    /// revealing writes a "Password Viewed" entry. The value attribute is set in both branches
    /// because a Password-mode textbox does not render its Text. Without it, a masked field would
    /// come back empty after the postback.
    /// </summary>
    protected void GenericField1VisibilityButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string AuditDescription = "";
        string MandatoryFields = "";
        string Title = Title_Field.Text;
        string Description = this.Description.Text;
        string UserName = this.UserName.Text;

        // SingleLine mode means the value is currently visible, so this branch hides it and
        // switches the image back to zoom-in.
        if (GenericField1Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField1Password.TextMode = TextBoxMode.Password;
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomin.png";
            GenericField1Password.Attributes.Add("value", GenericField1Password.Text);
        }
        else
        {
            GenericField1Password.TextMode = TextBoxMode.SingleLine;
            GenericField1VisibilityButton.ImageUrl = "~/images/zoomout.png";
            GenericField1Password.Attributes.Add("value", GenericField1Password.Text);

            // Example of the finished text: "FirstName Surname (7) viewed the password (Label) for
            // 'Title' (List). (Title = T, UserName = U, Description = D). Reason: R." Names and
            // IDs come from the session, and the rest comes from the form.
            AuditDescription += Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(HttpContext.Current.Session["FirstName"], " "), HttpContext.Current.Session["Surname"]), " ("), HttpContext.Current.Session["UserID"]), ") viewed the password ("), GenericField1Label.Text), ") for '"), Title_Field.Text), "' ("), Session["PasswordList"]), "). "));

            // Title is always listed, while UserName and Description are added only when
            // non-empty. A record with only a title therefore gives "(Title = T)."
            MandatoryFields = "(Title = " + Title;
            if (UserName != "")
            {
                MandatoryFields = MandatoryFields + ", UserName = " + UserName;
            }
            if (Description != "")
            {
                MandatoryFields = MandatoryFields + ", Description = " + Description;
            }
            AuditDescription = AuditDescription + MandatoryFields + ").";

            // The reason is appended only when the session holds a non-empty AccessReason. A final
            // period is added unless the reason already ends with one, so no reason ends in two
            // periods.
            if (Operators.ConditionalCompareObjectNotEqual(Session["AccessReason"], "", false))
            {
                AuditDescription = Conversions.ToString(Operators.AddObject(AuditDescription, Operators.ConcatenateObject(" Reason: ", Session["AccessReason"])));
                if (Strings.Right(Conversions.ToString(Session["AccessReason"]), 1) != ".")
                {
                    AuditDescription += ".";
                }
            }

            // Logged under the password list and record IDs held in the session.
            Passwordstate.Audit.AddAuditing("Password Viewed", AuditDescription, Conversions.ToInteger(Session["PasswordListID"]), Conversions.ToInteger(Session["PasswordID"]));
        }
    }

    /// <summary>
    /// Asks GeneratePassword for a value using the generator ID held in
    /// GenericField1PasswordGeneratorID. A plain-text field gets the value in Text, and a masked
    /// field gets it in the value attribute, since Password mode does not render Text.
    /// CopyClipboard's PasswordValue attribute receives the same value in both cases.
    /// </summary>
    protected void GenericField1GeneratePasswordButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string text = GeneratePassword(this.GenericField1PasswordGeneratorID.Text);
        if (GenericField1Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField1Password.Text = text;
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
        else
        {
            GenericField1Password.Attributes.Add("value", text);
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
    }

    /// <summary>
    /// Same toggle and reveal audit as the first field, applied to GenericField2Password.
    /// GenericField2Label names the field in the audit text.
    /// </summary>
    protected void GenericField2VisibilityButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string AuditDescription = "";
        string MandatoryFields = "";
        string Title = this.Title_Field.Text;
        string Description = this.Description.Text;
        string UserName = this.UserName.Text;

        if (GenericField2Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField2Password.TextMode = TextBoxMode.Password;
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomin.png";
            GenericField2Password.Attributes.Add("value", GenericField2Password.Text);
        }
        else
        {
            GenericField2Password.TextMode = TextBoxMode.SingleLine;
            GenericField2VisibilityButton.ImageUrl = "~/images/zoomout.png";
            GenericField2Password.Attributes.Add("value", GenericField2Password.Text);

            // Only the label differs from the first field's text, so audit entries tell the six
            // fields apart by their labels.
            AuditDescription += Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(HttpContext.Current.Session["FirstName"], " "), HttpContext.Current.Session["Surname"]), " ("), HttpContext.Current.Session["UserID"]), ") viewed the password ("), GenericField2Label.Text), ") for '"), Title_Field.Text), "' ("), Session["PasswordList"]), "). "));

            MandatoryFields = "(Title = " + Title;
            if (UserName != "")
            {
                MandatoryFields = MandatoryFields + ", UserName = " + UserName;
            }
            if (Description != "")
            {
                MandatoryFields = MandatoryFields + ", Description = " + Description;
            }
            AuditDescription = AuditDescription + MandatoryFields + ").";

            if (Operators.ConditionalCompareObjectNotEqual(Session["AccessReason"], "", false))
            {
                AuditDescription = Conversions.ToString(Operators.AddObject(AuditDescription, Operators.ConcatenateObject(" Reason: ", Session["AccessReason"])));
                if (Strings.Right(Conversions.ToString(Session["AccessReason"]), 1) != ".")
                {
                    AuditDescription += ".";
                }
            }

            Passwordstate.Audit.AddAuditing("Password Viewed", AuditDescription, Conversions.ToInteger(Session["PasswordListID"]), Conversions.ToInteger(Session["PasswordID"]));
        }
    }

    /// <summary>
    /// Same as the first generate handler but uses GenericField2PasswordGeneratorID. CopyClipboard
    /// is shared by all six fields, so it holds whichever value was generated last.
    /// </summary>
    protected void GenericField2GeneratePasswordButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string text = GeneratePassword(this.GenericField2PasswordGeneratorID.Text);
        if (GenericField2Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField2Password.Text = text;
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
        else
        {
            GenericField2Password.Attributes.Add("value", text);
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
    }

    /// <summary>
    /// Toggle and reveal audit for GenericField3Password, following the same branch order as the
    /// first field.
    /// </summary>
    protected void GenericField3VisibilityButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string AuditDescription = "";
        string MandatoryFields = "";
        string Title = this.Title_Field.Text;
        string Description = this.Description.Text;
        string UserName = this.UserName.Text;

        // A visible field is masked here without any audit entry.
        if (GenericField3Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField3Password.TextMode = TextBoxMode.Password;
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomin.png";
            GenericField3Password.Attributes.Add("value", GenericField3Password.Text);
        }
        else
        {
            GenericField3Password.TextMode = TextBoxMode.SingleLine;
            GenericField3VisibilityButton.ImageUrl = "~/images/zoomout.png";
            GenericField3Password.Attributes.Add("value", GenericField3Password.Text);

            AuditDescription += Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(HttpContext.Current.Session["FirstName"], " "), HttpContext.Current.Session["Surname"]), " ("), HttpContext.Current.Session["UserID"]), ") viewed the password ("), GenericField3Label.Text), ") for '"), Title_Field.Text), "' ("), Session["PasswordList"]), "). "));

            MandatoryFields = "(Title = " + Title;
            if (UserName != "")
            {
                MandatoryFields = MandatoryFields + ", UserName = " + UserName;
            }
            if (Description != "")
            {
                MandatoryFields = MandatoryFields + ", Description = " + Description;
            }
            AuditDescription = AuditDescription + MandatoryFields + ").";

            if (Operators.ConditionalCompareObjectNotEqual(Session["AccessReason"], "", false))
            {
                AuditDescription = Conversions.ToString(Operators.AddObject(AuditDescription, Operators.ConcatenateObject(" Reason: ", Session["AccessReason"])));
                if (Strings.Right(Conversions.ToString(Session["AccessReason"]), 1) != ".")
                {
                    AuditDescription += ".";
                }
            }

            // Only the reveal branch reaches this call, so hiding the third field leaves no audit
            // trace.
            Passwordstate.Audit.AddAuditing("Password Viewed", AuditDescription, Conversions.ToInteger(Session["PasswordListID"]), Conversions.ToInteger(Session["PasswordID"]));
        }
    }

    /// <summary>
    /// Generates with GenericField3PasswordGeneratorID and replaces the value that CopyClipboard
    /// held from any earlier generation on this page.
    /// </summary>
    protected void GenericField3GeneratePasswordButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string text = GeneratePassword(this.GenericField3PasswordGeneratorID.Text);
        if (this.GenericField3Password.TextMode == TextBoxMode.SingleLine)
        {
            this.GenericField3Password.Text = text;
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
        else
        {
            this.GenericField3Password.Attributes.Add("value", text);
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
    }

    /// <summary>
    /// Toggle and reveal audit for GenericField4Password, with GenericField4Label in the audit
    /// text.
    /// </summary>
    protected void GenericField4VisibilityButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string AuditDescription = "";
        string MandatoryFields = "";
        string Title = this.Title_Field.Text;
        string Description = this.Description.Text;
        string UserName = this.UserName.Text;

        if (GenericField4Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField4Password.TextMode = TextBoxMode.Password;
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomin.png";
            GenericField4Password.Attributes.Add("value", GenericField4Password.Text);
        }
        else
        {
            GenericField4Password.TextMode = TextBoxMode.SingleLine;
            GenericField4VisibilityButton.ImageUrl = "~/images/zoomout.png";
            GenericField4Password.Attributes.Add("value", GenericField4Password.Text);

            // The session values are joined as objects here, while the mandatory fields below are
            // joined as strings from the form.
            AuditDescription += Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(HttpContext.Current.Session["FirstName"], " "), HttpContext.Current.Session["Surname"]), " ("), HttpContext.Current.Session["UserID"]), ") viewed the password ("), GenericField4Label.Text), ") for '"), Title_Field.Text), "' ("), Session["PasswordList"]), "). "));

            MandatoryFields = "(Title = " + Title;
            if (UserName != "")
            {
                MandatoryFields = MandatoryFields + ", UserName = " + UserName;
            }
            if (Description != "")
            {
                MandatoryFields = MandatoryFields + ", Description = " + Description;
            }
            AuditDescription = AuditDescription + MandatoryFields + ").";

            if (Operators.ConditionalCompareObjectNotEqual(Session["AccessReason"], "", false))
            {
                AuditDescription = Conversions.ToString(Operators.AddObject(AuditDescription, Operators.ConcatenateObject(" Reason: ", Session["AccessReason"])));
                if (Strings.Right(Conversions.ToString(Session["AccessReason"]), 1) != ".")
                {
                    AuditDescription += ".";
                }
            }

            Passwordstate.Audit.AddAuditing("Password Viewed", AuditDescription, Conversions.ToInteger(Session["PasswordListID"]), Conversions.ToInteger(Session["PasswordID"]));
        }
    }

    /// <summary>
    /// Generates with GenericField4PasswordGeneratorID and fills Text or the value attribute
    /// according to the field's current mode.
    /// </summary>
    protected void GenericField4GeneratePasswordButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string text = GeneratePassword(this.GenericField4PasswordGeneratorID.Text);
        if (GenericField4Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField4Password.Text = text;
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
        else
        {
            GenericField4Password.Attributes.Add("value", text);
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
    }

    /// <summary>
    /// Toggle and reveal audit for GenericField5Password, with GenericField5Label in the audit
    /// text.
    /// </summary>
    protected void GenericField5VisibilityButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string AuditDescription = "";
        string MandatoryFields = "";
        string Title = this.Title_Field.Text;
        string Description = this.Description.Text;
        string UserName = this.UserName.Text;

        if (GenericField5Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField5Password.TextMode = TextBoxMode.Password;
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomin.png";
            GenericField5Password.Attributes.Add("value", GenericField5Password.Text);
        }
        else
        {
            GenericField5Password.TextMode = TextBoxMode.SingleLine;
            GenericField5VisibilityButton.ImageUrl = "~/images/zoomout.png";
            // Re-adding the value attribute on reveal keeps the attribute in step with Text for
            // later toggles.
            GenericField5Password.Attributes.Add("value", GenericField5Password.Text);

            AuditDescription += Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(HttpContext.Current.Session["FirstName"], " "), HttpContext.Current.Session["Surname"]), " ("), HttpContext.Current.Session["UserID"]), ") viewed the password ("), GenericField5Label.Text), ") for '"), Title_Field.Text), "' ("), Session["PasswordList"]), "). "));

            MandatoryFields = "(Title = " + Title;
            if (UserName != "")
            {
                MandatoryFields = MandatoryFields + ", UserName = " + UserName;
            }
            if (Description != "")
            {
                MandatoryFields = MandatoryFields + ", Description = " + Description;
            }
            AuditDescription = AuditDescription + MandatoryFields + ").";

            if (Operators.ConditionalCompareObjectNotEqual(Session["AccessReason"], "", false))
            {
                AuditDescription = Conversions.ToString(Operators.AddObject(AuditDescription, Operators.ConcatenateObject(" Reason: ", Session["AccessReason"])));
                if (Strings.Right(Conversions.ToString(Session["AccessReason"]), 1) != ".")
                {
                    AuditDescription += ".";
                }
            }

            Passwordstate.Audit.AddAuditing("Password Viewed", AuditDescription, Conversions.ToInteger(Session["PasswordListID"]), Conversions.ToInteger(Session["PasswordID"]));
        }
    }

    /// <summary>
    /// Generates with GenericField5PasswordGeneratorID. A masked field keeps its mask and gets the
    /// new value only through the value attribute.
    /// </summary>
    protected void GenericField5GeneratePasswordButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string text = GeneratePassword(this.GenericField5PasswordGeneratorID.Text);
        if (GenericField5Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField5Password.Text = text;
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
        else
        {
            GenericField5Password.Attributes.Add("value", text);
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
    }

    /// <summary>
    /// Toggle and reveal audit for GenericField6Password, with GenericField6Label in the audit
    /// text.
    /// </summary>
    protected void GenericField6VisibilityButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string AuditDescription = "";
        string MandatoryFields = "";
        string Title = this.Title_Field.Text;
        string Description = this.Description.Text;
        string UserName = this.UserName.Text;

        if (GenericField6Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField6Password.TextMode = TextBoxMode.Password;
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomin.png";
            GenericField6Password.Attributes.Add("value", GenericField6Password.Text);
        }
        else
        {
            GenericField6Password.TextMode = TextBoxMode.SingleLine;
            GenericField6VisibilityButton.ImageUrl = "~/images/zoomout.png";
            GenericField6Password.Attributes.Add("value", GenericField6Password.Text);

            AuditDescription += Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(HttpContext.Current.Session["FirstName"], " "), HttpContext.Current.Session["Surname"]), " ("), HttpContext.Current.Session["UserID"]), ") viewed the password ("), GenericField6Label.Text), ") for '"), Title_Field.Text), "' ("), Session["PasswordList"]), "). "));

            MandatoryFields = "(Title = " + Title;
            if (UserName != "")
            {
                MandatoryFields = MandatoryFields + ", UserName = " + UserName;
            }
            if (Description != "")
            {
                MandatoryFields = MandatoryFields + ", Description = " + Description;
            }
            // As with the other fields, the mandatory part closes with ")." before any reason is
            // appended.
            AuditDescription = AuditDescription + MandatoryFields + ").";

            if (Operators.ConditionalCompareObjectNotEqual(Session["AccessReason"], "", false))
            {
                AuditDescription = Conversions.ToString(Operators.AddObject(AuditDescription, Operators.ConcatenateObject(" Reason: ", Session["AccessReason"])));
                if (Strings.Right(Conversions.ToString(Session["AccessReason"]), 1) != ".")
                {
                    AuditDescription += ".";
                }
            }

            Passwordstate.Audit.AddAuditing("Password Viewed", AuditDescription, Conversions.ToInteger(Session["PasswordListID"]), Conversions.ToInteger(Session["PasswordID"]));
        }
    }

    /// <summary>
    /// Generates with GenericField6PasswordGeneratorID and stores the value in both the field and
    /// CopyClipboard's PasswordValue attribute.
    /// </summary>
    protected void GenericField6GeneratePasswordButton_Click(object sender, System.Web.UI.ImageClickEventArgs e)
    {
        string text = GeneratePassword(this.GenericField6PasswordGeneratorID.Text);
        if (GenericField6Password.TextMode == TextBoxMode.SingleLine)
        {
            GenericField6Password.Text = text;
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
        else
        {
            GenericField6Password.Attributes.Add("value", text);
            CopyClipboard.Attributes["PasswordValue"] = text;
        }
    }
}
