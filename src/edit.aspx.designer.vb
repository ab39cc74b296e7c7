Option Strict On
Option Explicit On

Partial Public Class passwords_templates_edit
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    '''<summary>
    '''RadioField4Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField5CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField5Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField5Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField5RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField5EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField5HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField5FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField5FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField5PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField5PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField5PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField5PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField5Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField5Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField5Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField5Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField5Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField5Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField5Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField6CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField6Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField6Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField6RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField6EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField6HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField6FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField6FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField6PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField6PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField6PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField6PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField6Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField6Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField6Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField6Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField6Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField6Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField6Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField7CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField7Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField7Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField7RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField7EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField7HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField7FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField7FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField7PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField7PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField7PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField7PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField7Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField7Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField7Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField7Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField7Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField7Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField7Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField8CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField8Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField8Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField8RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField8EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField8HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField8FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField8FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField8PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField8PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField8PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField8PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField8Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField8Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField8Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField8Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField8Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField8Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField8Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField9CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField9Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField9Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField9RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField9EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField9HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField9FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField9FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField9PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField9PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField9PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField9PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField9Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField9Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField9Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField9Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField9Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField9Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField9Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField10CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField10Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField10Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField10RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField10EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField10HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField10FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField10FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField10PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField10PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField10PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField10PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

End Class
