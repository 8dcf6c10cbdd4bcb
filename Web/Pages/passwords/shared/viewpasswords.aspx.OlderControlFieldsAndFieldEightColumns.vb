Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

#If False Then ' the designer fields of the older markup (Shared/ViewPasswords.aspx): they would hide the code-behind's PasswordListTitle
    '''<summary>
    '''ViewPasswordsRadWindowManager control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ViewPasswordsRadWindowManager As Global.Telerik.Web.UI.RadWindowManager

    '''<summary>
    '''ViewPasswordsWindow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ViewPasswordsWindow As Global.Telerik.Web.UI.RadWindow

    '''<summary>
    '''PasswordList1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordList1 As Global.passwords_Shared_UserControls_passwordlist

    '''<summary>
    '''FolderList1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents FolderList1 As Global.passwords_Shared_UserControls_folderlist

    '''<summary>
    '''PasswordListTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordListTitle As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hTitle As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''tdViewPasswordsPasswordStrength control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsPasswordStrength As Global.System.Web.UI.HtmlControls.HtmlTableCell

    '''<summary>
    '''tdViewPasswordsDescription control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsDescription As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''tdViewPasswordViewNotes control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordViewNotes As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField1 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField2 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField3 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField3 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField4 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField4 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField5 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField5 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField6 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField6 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField7 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField7 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField8 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField8 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''aViewPasswordsGenericField8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents aViewPasswordsGenericField8 As Global.System.Web.UI.HtmlControls.HtmlAnchor

    '''<summary>
    '''trViewPasswordsGenericField9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField9 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField9 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField10 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField10 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField11 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField11 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField11 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField12 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField12 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField12 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField13 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField13 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField13 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField14 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField14 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField14 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField15 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField15 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField15 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField16 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField16 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField16 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField17 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField17 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField17 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField18 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField18 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField18 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField19 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField19 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField19 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField20 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField20 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField20 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField21 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField21 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField21 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField22 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField22 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField22 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField23 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField23 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField23 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField24 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField24 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField24 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField25 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField25 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField25 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField26 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewpasswordsGenericField26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewpasswordsGenericField26 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField26 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField27 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField27 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField27 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''trViewPasswordsGenericField28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents trViewPasswordsGenericField28 As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''lblViewPasswordsGenericField28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblViewPasswordsGenericField28 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''tdViewPasswordsGenericField28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tdViewPasswordsGenericField28 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divViewPasswordLaunchConnection control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divViewPasswordLaunchConnection As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''anchorViewPasswordsLaunchConnection control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents anchorViewPasswordsLaunchConnection As Global.System.Web.UI.HtmlControls.HtmlAnchor

    '''<summary>
    '''divViewPasswordsManageLink control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divViewPasswordsManageLink As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''popupInfo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents popupInfo As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hiddenPostbackBtn control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hiddenPostbackBtn As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Image4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image4 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Label6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''div_password_list control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents div_password_list As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''tooltip control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tooltip As Global.ASP.controls_tooltip_ascx

    '''<summary>
    '''gridPasswordsTelerik control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents gridPasswordsTelerik As Global.Telerik.Web.UI.RadGrid

    '''<summary>
    '''refreshFolderList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents refreshFolderList As Global.System.Web.UI.WebControls.HiddenField
#End If

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control409() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 110152, 46, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control411() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control411
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 110993, 51, False})
        Return literal
    End Function

    Public Sub __DataBind__control411(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Global.Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField8").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control410() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MaskedGenericField8Button"
        button.CssClass = "wordwrap"
        button.ToolTip = "Click to Show or Hide Password"
        button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim literal As DataBoundLiteralControl = __BuildControl__control411()
        CType(button, IParserAccessor).AddParsedSubObject(literal)
        AddHandler button.DataBinding, AddressOf __DataBinding__control410
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 110198, 863, False})
        Return button
    End Function

    Public Sub __DataBinding__control410(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim button As LinkButton = CType(sender, LinkButton)
        container = CType(button.BindingContainer, Global.Telerik.Web.UI.GridItem)
        CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField8").ToString()), GetPasswordStrengthText2(Eval("GenericField8").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
        button.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField8").ToString()) = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control412() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        literal.SetStaticString(2, "' clipValue="""" commandargument=""")
        literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control412
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 111061, 650, False})
        Return literal
    End Function

    Public Sub __DataBind__control412(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Global.Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField8").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        literal.SetDataBoundString(1, Convert.ToString(Global.Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField8").ToString()), CultureInfo.CurrentCulture))
        literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField8Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control408(__ctrl As Control)
        Dim literal As LiteralControl = __BuildControl__control409()
        Dim button As LinkButton
        Dim boundLiteral As DataBoundLiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
        button = __BuildControl__control410()
        parser.AddParsedSubObject(button)
        boundLiteral = __BuildControl__control412()
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control407() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control408), Nothing)
        column.DataField = "GenericField8"
        column.UniqueName = "GenericField8Password"
        column.SortExpression = "GenericField8"
        column.HeaderText = "Field 8"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control415() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control415
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 112359, 313, False})
        Return literal
    End Function

    Public Sub __DataBind__control415(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Global.Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(ScriptUrlArgument(Eval("GenericField8")), CultureInfo.CurrentCulture))
        literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField8").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
    End Sub

    Private Shared Function ScriptUrlArgument(value As Object) As String
        Return HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(value, CultureInfo.InvariantCulture)).Replace("%", "%25"))
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control416() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "LaunchURLImageGen8"
        image.BorderWidth = New Unit(0.0, UnitType.Pixel)
        image.ImageUrl = "/images/black-internet-16.png"
        CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler image.DataBinding, AddressOf __DataBinding__control416
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 112725, 257, False})
        Return image
    End Function

    Public Sub __DataBinding__control416(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim image As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        container = CType(image.BindingContainer, Global.Telerik.Web.UI.GridItem)
        CType(image, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField8").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control417() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 112982, 89, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control418() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "URLFillerGen8"
        image.BorderWidth = New Unit(0.0, UnitType.Pixel)
        image.ImageUrl = "~/images/spacer.gif"
        CType(image, IAttributeAccessor).SetAttribute("title", "")
        AddHandler image.DataBinding, AddressOf __DataBinding__control418
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 113071, 248, False})
        Return image
    End Function

    Public Sub __DataBinding__control418(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim image As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        container = CType(image.BindingContainer, Global.Telerik.Web.UI.GridItem)
        image.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField8").ToString()) = "", "True", "False"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control419() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 113319, 42, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control414(__ctrl As Control)
        Dim boundLiteral As DataBoundLiteralControl = __BuildControl__control415()
        Dim launchImage As Global.System.Web.UI.WebControls.Image
        Dim closingLiteral As LiteralControl
        Dim fillerImage As Global.System.Web.UI.WebControls.Image
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
        launchImage = __BuildControl__control416()
        parser.AddParsedSubObject(launchImage)
        closingLiteral = __BuildControl__control417()
        parser.AddParsedSubObject(closingLiteral)
        fillerImage = __BuildControl__control418()
        parser.AddParsedSubObject(fillerImage)
        trailingLiteral = __BuildControl__control419()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control413() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control414), Nothing)
        column.DataField = "GenericField8"
        column.UniqueName = "GenericField8URL1"
        column.SortExpression = "GenericField8"
        column.HeaderText = "Field 8"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control422
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 113728, 495, False})
        Return literal
    End Function

    Public Sub __DataBind__control422(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Global.Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(ScriptUrlArgument(Eval("GenericField8")), CultureInfo.CurrentCulture))
        literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField8").ToString()) Is DBNull.Value Or DataBinder.Eval(container.DataItem, "GenericField8").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField8"))), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control421(__ctrl As Control)
        Dim boundLiteral As DataBoundLiteralControl = __BuildControl__control422()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control420() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control421), Nothing)
        column.DataField = "GenericField8"
        column.UniqueName = "GenericField8URL2"
        column.SortExpression = "GenericField8"
        column.HeaderText = "Field 8"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim column As New Global.Telerik.Web.UI.GridDateTimeColumn()
        column.DataField = "GenericField8"
        column.UniqueName = "GenericField8Date"
        column.SortExpression = "GenericField8"
        column.HeaderText = "Field 8"
        column.DataType = GetType(DateTime)
        column.ConvertEmptyStringToNull = True
        column.ItemStyle.Width = New Unit(140.0, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(140.0, UnitType.Pixel)
        column.FilterControlWidth = New Unit(110.0, UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control426() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control426
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115078, 219, False})
        Return literal
    End Function

    Public Sub __DataBind__control426(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Global.Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField9").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField9").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control425(__ctrl As Control)
        Dim boundLiteral As DataBoundLiteralControl = __BuildControl__control426()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control425), Nothing)
        column.DataField = "GenericField9"
        column.UniqueName = "GenericField9"
        column.SortExpression = "GenericField9"
        column.HeaderText = "Field 9"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control429() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 115711, 46, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control431() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control431
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116552, 51, False})
        Return literal
    End Function

    Public Sub __DataBind__control431(sender As Object, e As EventArgs)
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Global.Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField9").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control430() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MaskedGenericField9Button"
        button.CssClass = "wordwrap"
        button.ToolTip = "Click to Show or Hide Password"
        button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim literal As DataBoundLiteralControl = __BuildControl__control431()
        CType(button, IParserAccessor).AddParsedSubObject(literal)
        AddHandler button.DataBinding, AddressOf __DataBinding__control430
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 115757, 863, False})
        Return button
    End Function
End Class
End Namespace
