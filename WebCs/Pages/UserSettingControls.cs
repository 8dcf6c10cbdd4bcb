using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Web.UI;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

/// <summary>
/// The user setting controls that the preferences page (015), the user account page (029) and the user account policy page (026)
/// share: their builders (the generated style, one call a control) and the reading and writing of their values.
/// </summary>
public static class UserSettingControls
{
    public const string PolicyAlert = "A User Account Policy setting has set this option for you.";
    public const string AdminAlert = "Setting disabled - set by a Passwordstate Security Administrator.";

    /// <summary>Sort orders of the password list grids and of the home page and folder grids (text, value pairs).</summary>
    public static readonly string[] PasswordListSorts = { "Title (ascending)", "Title ASC", "Title (descending)", "Title DESC", "User Name (ascending)", "UserName ASC",
        "User Name (descending)", "UserName DESC", "Description (ascending)", "Description ASC", "Description (descending)", "Description DESC",
        "Expiry Date (ascending)", "ExpiryDate ASC", "Expiry Date (descending)", "ExpiryDate DESC" };
    public static readonly string[] HomeFolderSorts = { "Password List (ascending)", "PasswordList ASC", "Password List (descending)", "PasswordList DESC",
        "Tree Path (ascending)", "TreePath ASC", "Tree Path (descending)", "TreePath DESC" };
    public static readonly string[] YesNo = { "Yes", "True", "No", "False" };

    public static LiteralControl Text(string html) => new LiteralControl(html);

    public static RadioButtonList Radio(Page page, string id, bool autoPostBack, params string[] textValues)
    {
        var list = new RadioButtonList { ID = id, AutoPostBack = autoPostBack, RepeatDirection = RepeatDirection.Horizontal };
        list.ApplyStyleSheetSkin(page);
        for (int i = 0; i < textValues.Length; i += 2) list.Items.Add(new ListItem(textValues[i], textValues[i + 1]) { Selected = i == 0 });
        return list;
    }

    public static RadComboBox Combo(Page page, string id, bool autoPostBack, int width, params string[] textValues)
    {
        var combo = new RadComboBox { ID = id, Skin = "Metro", AutoPostBack = autoPostBack, CausesValidation = false, Width = Unit.Pixel(width), MaxHeight = Unit.Pixel(300) };
        combo.ApplyStyleSheetSkin(page);
        for (int i = 0; i < textValues.Length; i += 2) combo.Items.Add(new RadComboBoxItem(textValues[i], textValues[i + 1]));
        return combo;
    }

    public static TextBox TextBox(Page page, string id, int width, int maxLength)
    {
        var box = new TextBox { ID = id, Width = Unit.Pixel(width), MaxLength = maxLength };
        box.ApplyStyleSheetSkin(page);
        return box;
    }

    public static Image Alert(Page page, string id, string toolTip)
    {
        var image = new Image { ID = id, ImageUrl = "~/images/red-info-16.png", ImageAlign = ImageAlign.AbsBottom, Visible = false, ToolTip = toolTip };
        image.ApplyStyleSheetSkin(page);
        return image;
    }

    /// <summary>Shows a value in a radio list, combo box or text box (a Boolean as "True"/"False"); a value the list lacks leaves it as it is.</summary>
    public static void Set(Control control, object value)
    {
        string text = Convert.ToString(value, CultureInfo.InvariantCulture);
        if (control is ListControl list) { if (list.Items.FindByValue(text) != null) list.SelectedValue = text; }
        else if (control is RadComboBox combo) { if (combo.FindItemByValue(text) != null) combo.SelectedValue = text; }
        else ((ITextControl)control).Text = text;
    }

    public static string Get(Control control) =>
        control is ListControl list ? list.SelectedValue : control is RadComboBox combo ? combo.SelectedValue : ((ITextControl)control).Text;

    /// <summary>Disables a control whose value a policy or an administrator has set, and shows its alert icon.</summary>
    public static void Lock(WebControl control, Image alert)
    {
        control.Enabled = false;
        alert.Visible = true;
    }

    /// <summary>Shows each setting's value (by its [Users] column), disabling those that a policy sets and showing their alerts.</summary>
    public static void Show(IEnumerable<(string Column, WebControl Control, Image Alert)> settings, Func<string, object> value, IDictionary<string, string> policy)
    {
        foreach (var s in settings)
        {
            Set(s.Control, value(s.Column));
            if (s.Alert != null && policy.ContainsKey(s.Column)) Lock(s.Control, s.Alert);
        }
    }

    /// <summary>The values to store (by column) of the settings that no policy sets; a True/False choice as a Boolean.</summary>
    public static Dictionary<string, object> Values(IEnumerable<(string Column, WebControl Control, Image Alert)> settings, IDictionary<string, string> policy)
    {
        var values = new Dictionary<string, object>();
        foreach (var s in settings.Where(s => !policy.ContainsKey(s.Column)))
        {
            string v = Get(s.Control);
            values[s.Column] = s.Control is ListControl && (v == "True" || v == "False") ? (object)(v == "True") : v;
        }
        return values;
    }

    /// <summary>Shows a colour theme: "Choose My Own" when there is a base colour of one's own, with the pickers (starting from the
    /// site's default colours) enabled only then.</summary>
    public static void ShowColorTheme(RadioButtonList choose, RadColorPicker basePicker, RadColorPicker backgroundPicker, string baseColor, string backgroundColor)
    {
        choose.SelectedValue = baseColor == "" ? "SystemWide" : "MyOwn";
        basePicker.SelectedColor = System.Drawing.ColorTranslator.FromHtml(baseColor != "" ? baseColor : "#2A6EBB");
        backgroundPicker.SelectedColor = System.Drawing.ColorTranslator.FromHtml(backgroundColor != "" ? backgroundColor : "#FFFFFF");
        EnableColorPickers(choose, basePicker, backgroundPicker);
    }

    public static void EnableColorPickers(RadioButtonList choose, RadColorPicker basePicker, RadColorPicker backgroundPicker) =>
        basePicker.Enabled = backgroundPicker.Enabled = choose.Enabled && choose.SelectedValue == "MyOwn";

    /// <summary>Adds the chosen colour theme to the values to store (UserBaseColor/UserBackgroundColor, '' = System Wide), unless a policy sets it.</summary>
    public static void AddColorTheme(Dictionary<string, object> values, RadioButtonList choose, RadColorPicker basePicker, RadColorPicker backgroundPicker)
    {
        if (!choose.Enabled) return;
        bool own = choose.SelectedValue == "MyOwn";
        string Hex(System.Drawing.Color c) => own ? $"#{c.R:X2}{c.G:X2}{c.B:X2}" : "";
        values["UserBaseColor"] = Hex(basePicker.SelectedColor);
        values["UserBackgroundColor"] = Hex(backgroundPicker.SelectedColor);
    }

    /// <summary>Adds the locales (specific cultures: display name, name) after the items a combo already holds.</summary>
    public static void AddLocales(RadComboBox combo)
    {
        foreach (var culture in CultureInfo.GetCultures(CultureTypes.SpecificCultures).OrderBy(c => c.DisplayName))
            combo.Items.Add(new RadComboBoxItem(culture.DisplayName, culture.Name));
    }

    /// <summary>Adds the password list templates after the items a combo already holds.</summary>
    public static void AddTemplates(RadComboBox combo)
    {
        foreach (DataRow row in Passwordstate.UserAccountPolicy.QueryPasswordListTemplates().Rows)
            combo.Items.Add(new RadComboBoxItem(row["PasswordList"].ToString(), row["PasswordListTemplateID"].ToString()));
    }
}
