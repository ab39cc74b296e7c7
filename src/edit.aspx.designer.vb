Option Strict On
Option Explicit On

Partial Public Class passwords_templates_edit
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    '''<summary>
    '''CustomizeFieldsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CustomizeFieldsPage As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''HintImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HintImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''TitleCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''TitleRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''TitleHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''UserNameCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''UserNameRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''UserNameHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''DescriptionCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''DescriptionRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''DescriptionHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''AccountTypeCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountTypeCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''AccountTypeRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountTypeRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''AccountTypeHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountTypeHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''URLCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''URLRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''URLHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''PasswordCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''PasswordRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''PasswordHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''PasswordStrengthCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''PasswordStrengthRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''PasswordStrengthHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''ExpiryDateCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''ExpiryDateRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''ExpiryDateHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''NotesCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''NotesRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''NotesHideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesHideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Image18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image18 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField1CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField1Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField1Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField1RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField1EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField1HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField1FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField1FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField1PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField1PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField1PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField1PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField1Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField1Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField1Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField1Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField2CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField2Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField2Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField2RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField2EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField2HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField2FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField2FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField2PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField2PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField2PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField2PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField2Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField2Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField2Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField2Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField2Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField2Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField2Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField3CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField3Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField3Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField3RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField3EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField3HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField3FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField3FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField3PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField3PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField3PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField3PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField3Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField3Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField3Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField3Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField3Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField3Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField3Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField4CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4CheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField4Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField4Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Textbox As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField4RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField4EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenericField4HideColumnCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4HideColumnCheckBox As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''GenField4FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField4FieldType As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField4PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField4PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''GenField4PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField4PasswordGenerator As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''PasswordField4Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField4Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField4Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField4Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField4Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField4Values As Global.System.Web.UI.WebControls.TextBox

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

    '''<summary>
    '''PasswordField10Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SelectField10Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField10Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SelectField10Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadioField10Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField10Values As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RadioField10Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

End Class
