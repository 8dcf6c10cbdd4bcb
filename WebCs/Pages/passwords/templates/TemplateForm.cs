using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

/// <summary>
/// What the template pages (add.aspx, edit.aspx) share: the settings that go straight between a control and the
/// [PasswordListTemplates] column that stores it, and filling a combo from a data table.
/// </summary>
public static class TemplateForm
{
    /// <summary>Details tab settings whose column is named as its control.</summary>
    public static readonly string[] Details = { "PasswordList", "Description", "AllowExport", "TimeBasedAccessRequired", "HandshakeApprovalRequired",
        "CodePage", "AuthenticationType", "AuthenticationPerSession", "PreventExpiryDateModification", "PreventDragDrop", "PreventBadPasswordUse",
        "ProvideAccessReason", "ShowActiveDirectoryActions", "EnablePasswordResetSchedule", "PasswordResetEnabled", "ForcePasswordGenerator",
        "HidePasswords", "ShowGuide" };

    /// <summary>Customize Fields tab: (column, control) of each setting.</summary>
    public static IEnumerable<(string Column, string Control)> Fields()
    {
        foreach (string f in new[] { "UserName", "Description", "AccountType", "URL", "Password", "PasswordStrength", "ExpiryDate", "Notes" })
        {
            yield return (f + "_Visible", f + "CheckBox");
            yield return (f + "_Required", f + "RequiredCheckBox");
        }
        for (int n = 1; n <= 10; n++)
        {
            string g = "GenericField" + n;
            yield return (g + "_Visible", g + "CheckBox");
            yield return (g + "_Required", g + "RequiredCheckBox");
            yield return (g + "_Label", g + "Textbox");
            yield return (g + "FieldType", "GenField" + n + "FieldType");
            yield return (g + "_Encrypt", g + "EncryptCheckBox");
            yield return (g + "_PasswordStrengthPolicy", "GenField" + n + "PasswordStrengthPolicy");
            yield return (g + "_PasswordGenerator", "GenField" + n + "PasswordGenerator");
            yield return (g + "_SelectValues", "SelectField" + n + "Values");
            yield return (g + "_RadioValues", "RadioField" + n + "Values");
        }
    }

    /// <summary>Details tab numbers (text boxes named as their column).</summary>
    public static readonly string[] Numbers = { "PreventPasswordReuse", "SetExpiryDate", "ResetExpiryDate", "AddDaysToExpiryDate" };

    /// <summary>Every setting that goes straight between a control and its column.</summary>
    public static IEnumerable<(string Column, string Control)> All()
    {
        foreach (string d in Details) yield return (d, d);
        foreach (string d in Numbers) yield return (d, d);
        foreach (var f in Fields()) yield return f;
    }

    /// <summary>Sets each control from its column of the row (columns the row lacks are skipped).</summary>
    public static void Fill(Page page, DataRow row, IEnumerable<(string Column, string Control)> settings)
    {
        foreach (var (column, control) in settings)
        {
            if (!row.Table.Columns.Contains(column)) continue;
            object value = row[column];
            switch (page.FindControl(control))
            {
                case CheckBox box: box.Checked = Convert.ToBoolean(value); break;
                case TextBox text: text.Text = Convert.ToString(value); break;
                case RadComboBox combo: combo.SelectedValue = Convert.ToString(value); break;
            }
        }
    }

    /// <summary>The controls' values by column.</summary>
    public static Dictionary<string, object> Read(Page page, IEnumerable<(string Column, string Control)> settings)
    {
        var values = new Dictionary<string, object>();
        foreach (var (column, control) in settings)
        {
            Control c = page.FindControl(control);
            values[column] = c is CheckBox box ? box.Checked : c is TextBox text ? (object)text.Text : ((RadComboBox)c).SelectedValue;
        }
        return values;
    }

    /// <summary>Adds an item for each row (text, value, description as tool tip) after the items the combo has.</summary>
    public static void FillCombo(RadComboBox combo, DataTable dt, string textField, string valueField, string descField)
    {
        foreach (DataRow row in dt.Rows)
            combo.Items.Add(new RadComboBoxItem(Convert.ToString(row[textField]), Convert.ToString(row[valueField])) { ToolTip = Convert.ToString(row[descField]) });
    }

    /// <summary>Adds "None" and the list images of ~/images/lookupimages (value = file name, as [PasswordLists].ImageFileName).</summary>
    public static void FillImages(RadComboBox combo)
    {
        combo.Items.Add(new RadComboBoxItem("None", ""));
        string dir = HttpContext.Current.Server.MapPath("~/images/lookupimages");
        if (!Directory.Exists(dir)) return;
        foreach (string file in Directory.GetFiles(dir))
            combo.Items.Add(new RadComboBoxItem(Path.GetFileName(file), Path.GetFileName(file)) { ImageUrl = "~/images/lookupimages/" + Path.GetFileName(file) });
    }
}
