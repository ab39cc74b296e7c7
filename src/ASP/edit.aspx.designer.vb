Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class passwords_templates_edit_aspx
    Inherits Global.passwords_templates_edit

    '''<summary>
    '''__BuildControlCustomizeFieldsPage builds the control CustomizeFieldsPage.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCustomizeFieldsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __parsedTemplate As New Global.Telerik.Web.UI.RadPageView

        Me.CustomizeFieldsPage = __parsedTemplate
        __parsedTemplate.ApplyStyleSheetSkin(Me)
        __parsedTemplate.ID = "CustomizeFieldsPage"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = __BuildControl__control361()

        Dim __ctrl2 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl3 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        Dim __ctrl5 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        Dim __ctrl7 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        Dim __ctrl9 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl10 As Global.System.Web.UI.LiteralControl
        Dim __ctrl11 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl12 As Global.System.Web.UI.LiteralControl
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        Dim __ctrl14 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        Dim __ctrl18 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        Dim __ctrl22 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl23 As Global.System.Web.UI.LiteralControl
        Dim __ctrl24 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl25 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl26 As Global.System.Web.UI.LiteralControl
        Dim __ctrl27 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl28 As Global.System.Web.UI.LiteralControl
        Dim __ctrl29 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl30 As Global.System.Web.UI.LiteralControl
        Dim __ctrl31 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl32 As Global.System.Web.UI.LiteralControl
        Dim __ctrl33 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl34 As Global.System.Web.UI.LiteralControl
        Dim __ctrl35 As Global.System.Web.UI.LiteralControl
        Dim __ctrl36 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl37 As Global.System.Web.UI.LiteralControl
        Dim __ctrl38 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl39 As Global.System.Web.UI.LiteralControl
        Dim __ctrl40 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl41 As Global.System.Web.UI.LiteralControl
        Dim __ctrl42 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl43 As Global.System.Web.UI.LiteralControl
        Dim __ctrl44 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl45 As Global.System.Web.UI.LiteralControl
        Dim __ctrl46 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl47 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl48 As Global.System.Web.UI.LiteralControl
        Dim __ctrl49 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl50 As Global.System.Web.UI.LiteralControl
        Dim __ctrl51 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl52 As Global.System.Web.UI.LiteralControl
        Dim __ctrl53 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl54 As Global.System.Web.UI.LiteralControl
        Dim __ctrl55 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl56 As Global.System.Web.UI.LiteralControl
        Dim __ctrl57 As Global.System.Web.UI.LiteralControl
        Dim __ctrl58 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl59 As Global.System.Web.UI.LiteralControl
        Dim __ctrl60 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl61 As Global.System.Web.UI.LiteralControl
        Dim __ctrl62 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl63 As Global.System.Web.UI.LiteralControl
        Dim __ctrl64 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl65 As Global.System.Web.UI.LiteralControl
        Dim __ctrl66 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl67 As Global.System.Web.UI.LiteralControl
        Dim __ctrl68 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl69 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl70 As Global.System.Web.UI.LiteralControl
        Dim __ctrl71 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl72 As Global.System.Web.UI.LiteralControl
        Dim __ctrl73 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl74 As Global.System.Web.UI.LiteralControl
        Dim __ctrl75 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl76 As Global.System.Web.UI.LiteralControl
        Dim __ctrl77 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl78 As Global.System.Web.UI.LiteralControl
        Dim __ctrl79 As Global.System.Web.UI.LiteralControl
        Dim __ctrl80 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl81 As Global.System.Web.UI.LiteralControl
        Dim __ctrl82 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl83 As Global.System.Web.UI.LiteralControl
        Dim __ctrl84 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl85 As Global.System.Web.UI.LiteralControl
        Dim __ctrl86 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl87 As Global.System.Web.UI.LiteralControl
        Dim __ctrl88 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl89 As Global.System.Web.UI.LiteralControl
        Dim __ctrl90 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl91 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl92 As Global.System.Web.UI.LiteralControl
        Dim __ctrl93 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl94 As Global.System.Web.UI.LiteralControl
        Dim __ctrl95 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl96 As Global.System.Web.UI.LiteralControl
        Dim __ctrl97 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl98 As Global.System.Web.UI.LiteralControl
        Dim __ctrl99 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl100 As Global.System.Web.UI.LiteralControl
        Dim __ctrl101 As Global.System.Web.UI.LiteralControl
        Dim __ctrl102 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl103 As Global.System.Web.UI.LiteralControl
        Dim __ctrl104 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl105 As Global.System.Web.UI.LiteralControl
        Dim __ctrl106 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl107 As Global.System.Web.UI.LiteralControl
        Dim __ctrl108 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl109 As Global.System.Web.UI.LiteralControl
        Dim __ctrl110 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl111 As Global.System.Web.UI.LiteralControl
        Dim __ctrl112 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl113 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl114 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl115 As Global.System.Web.UI.LiteralControl
        Dim __ctrl116 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl117 As Global.System.Web.UI.LiteralControl
        Dim __ctrl118 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl119 As Global.System.Web.UI.LiteralControl
        Dim __ctrl120 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl121 As Global.System.Web.UI.LiteralControl
        Dim __ctrl122 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl123 As Global.System.Web.UI.LiteralControl
        Dim __ctrl124 As Global.System.Web.UI.LiteralControl
        Dim __ctrl125 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl126 As Global.System.Web.UI.LiteralControl
        Dim __ctrl127 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl128 As Global.System.Web.UI.LiteralControl
        Dim __ctrl129 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl130 As Global.System.Web.UI.LiteralControl
        Dim __ctrl131 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl132 As Global.System.Web.UI.LiteralControl
        Dim __ctrl133 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl134 As Global.System.Web.UI.LiteralControl
        Dim __ctrl135 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl136 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl137 As Global.System.Web.UI.LiteralControl
        Dim __ctrl138 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl139 As Global.System.Web.UI.LiteralControl
        Dim __ctrl140 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl141 As Global.System.Web.UI.LiteralControl
        Dim __ctrl142 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl143 As Global.System.Web.UI.LiteralControl
        Dim __ctrl144 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl145 As Global.System.Web.UI.LiteralControl
        Dim __ctrl146 As Global.System.Web.UI.LiteralControl
        Dim __ctrl147 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl148 As Global.System.Web.UI.LiteralControl
        Dim __ctrl149 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl150 As Global.System.Web.UI.LiteralControl
        Dim __ctrl151 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl152 As Global.System.Web.UI.LiteralControl
        Dim __ctrl153 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl154 As Global.System.Web.UI.LiteralControl
        Dim __ctrl155 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl156 As Global.System.Web.UI.LiteralControl
        Dim __ctrl157 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl158 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl159 As Global.System.Web.UI.LiteralControl
        Dim __ctrl160 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl161 As Global.System.Web.UI.LiteralControl
        Dim __ctrl162 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl163 As Global.System.Web.UI.LiteralControl
        Dim __ctrl164 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl165 As Global.System.Web.UI.LiteralControl
        Dim __ctrl166 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl167 As Global.System.Web.UI.LiteralControl
        Dim __ctrl168 As Global.System.Web.UI.LiteralControl
        Dim __ctrl169 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl170 As Global.System.Web.UI.LiteralControl
        Dim __ctrl171 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl172 As Global.System.Web.UI.LiteralControl
        Dim __ctrl173 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl174 As Global.System.Web.UI.LiteralControl
        Dim __ctrl175 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl176 As Global.System.Web.UI.LiteralControl
        Dim __ctrl177 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl178 As Global.System.Web.UI.LiteralControl
        Dim __ctrl179 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl180 As Global.System.Web.UI.LiteralControl
        Dim __ctrl181 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl182 As Global.System.Web.UI.LiteralControl
        Dim __ctrl183 As Global.System.Web.UI.LiteralControl
        Dim __ctrl184 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl185 As Global.System.Web.UI.LiteralControl
        Dim __ctrl186 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl187 As Global.System.Web.UI.LiteralControl
        Dim __ctrl188 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl189 As Global.System.Web.UI.LiteralControl
        Dim __ctrl190 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl191 As Global.System.Web.UI.LiteralControl
        Dim __ctrl192 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl193 As Global.System.Web.UI.LiteralControl
        Dim __ctrl194 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl195 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl196 As Global.System.Web.UI.LiteralControl
        Dim __ctrl197 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl198 As Global.System.Web.UI.LiteralControl
        Dim __ctrl199 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl200 As Global.System.Web.UI.LiteralControl
        Dim __ctrl201 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl202 As Global.System.Web.UI.LiteralControl
        Dim __ctrl203 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl204 As Global.System.Web.UI.LiteralControl
        Dim __ctrl205 As Global.System.Web.UI.LiteralControl
        Dim __ctrl206 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl207 As Global.System.Web.UI.LiteralControl
        Dim __ctrl208 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl209 As Global.System.Web.UI.LiteralControl
        Dim __ctrl210 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl211 As Global.System.Web.UI.LiteralControl
        Dim __ctrl212 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl213 As Global.System.Web.UI.LiteralControl
        Dim __ctrl214 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl215 As Global.System.Web.UI.LiteralControl
        Dim __ctrl216 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl217 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl218 As Global.System.Web.UI.LiteralControl
        Dim __ctrl219 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl220 As Global.System.Web.UI.LiteralControl
        Dim __ctrl221 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl222 As Global.System.Web.UI.LiteralControl
        Dim __ctrl223 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl224 As Global.System.Web.UI.LiteralControl
        Dim __ctrl225 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl226 As Global.System.Web.UI.LiteralControl
        Dim __ctrl227 As Global.System.Web.UI.LiteralControl
        Dim __ctrl228 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl229 As Global.System.Web.UI.LiteralControl
        Dim __ctrl230 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl231 As Global.System.Web.UI.LiteralControl
        Dim __ctrl232 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl233 As Global.System.Web.UI.LiteralControl
        Dim __ctrl234 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl235 As Global.System.Web.UI.LiteralControl
        Dim __ctrl236 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl237 As Global.System.Web.UI.LiteralControl
        Dim __ctrl238 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl239 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl240 As Global.System.Web.UI.LiteralControl
        Dim __ctrl241 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl242 As Global.System.Web.UI.LiteralControl
        Dim __ctrl243 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl244 As Global.System.Web.UI.LiteralControl
        Dim __ctrl245 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl246 As Global.System.Web.UI.LiteralControl
        Dim __ctrl247 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl248 As Global.System.Web.UI.LiteralControl
        Dim __ctrl249 As Global.System.Web.UI.LiteralControl
        Dim __ctrl250 As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl251 As Global.System.Web.UI.LiteralControl
        Dim __ctrl252 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl253 As Global.System.Web.UI.LiteralControl
        Dim __ctrl254 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl255 As Global.System.Web.UI.LiteralControl
        Dim __ctrl256 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl257 As Global.System.Web.UI.LiteralControl
        Dim __ctrl258 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl259 As Global.System.Web.UI.LiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = __parsedTemplate
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl112 = Me.__BuildControlHintImage()
        __parser.AddParsedSubObject(__ctrl112)
        __ctrl183 = Me.__BuildControl__control362()
        __parser.AddParsedSubObject(__ctrl183)
        __ctrl194 = Me.__BuildControlTitleCheckBox()
        __parser.AddParsedSubObject(__ctrl194)
        __ctrl205 = Me.__BuildControl__control363()
        __parser.AddParsedSubObject(__ctrl205)
        __ctrl216 = Me.__BuildControlTitleRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl216)
        __ctrl227 = Me.__BuildControl__control364()
        __parser.AddParsedSubObject(__ctrl227)
        __ctrl238 = Me.__BuildControlTitleHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl238)
        __ctrl249 = Me.__BuildControl__control365()
        __parser.AddParsedSubObject(__ctrl249)
        __ctrl2 = Me.__BuildControlUserNameCheckBox()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl13 = Me.__BuildControl__control366()
        __parser.AddParsedSubObject(__ctrl13)
        __ctrl24 = Me.__BuildControlUserNameRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl24)
        __ctrl35 = Me.__BuildControl__control367()
        __parser.AddParsedSubObject(__ctrl35)
        __ctrl46 = Me.__BuildControlUserNameHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl46)
        __ctrl57 = Me.__BuildControl__control368()
        __parser.AddParsedSubObject(__ctrl57)
        __ctrl68 = Me.__BuildControlDescriptionCheckBox()
        __parser.AddParsedSubObject(__ctrl68)
        __ctrl79 = Me.__BuildControl__control369()
        __parser.AddParsedSubObject(__ctrl79)
        __ctrl90 = Me.__BuildControlDescriptionRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl90)
        __ctrl101 = Me.__BuildControl__control370()
        __parser.AddParsedSubObject(__ctrl101)
        __ctrl113 = Me.__BuildControlDescriptionHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl113)
        __ctrl124 = Me.__BuildControl__control371()
        __parser.AddParsedSubObject(__ctrl124)
        __ctrl135 = Me.__BuildControlAccountTypeCheckBox()
        __parser.AddParsedSubObject(__ctrl135)
        __ctrl146 = Me.__BuildControl__control372()
        __parser.AddParsedSubObject(__ctrl146)
        __ctrl157 = Me.__BuildControlAccountTypeRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl157)
        __ctrl168 = Me.__BuildControl__control373()
        __parser.AddParsedSubObject(__ctrl168)
        __ctrl179 = Me.__BuildControlAccountTypeHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl179)
        __ctrl180 = Me.__BuildControl__control374()
        __parser.AddParsedSubObject(__ctrl180)
        __ctrl181 = Me.__BuildControlURLCheckBox()
        __parser.AddParsedSubObject(__ctrl181)
        __ctrl182 = Me.__BuildControl__control375()
        __parser.AddParsedSubObject(__ctrl182)
        __ctrl184 = Me.__BuildControlURLRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl184)
        __ctrl185 = Me.__BuildControl__control376()
        __parser.AddParsedSubObject(__ctrl185)
        __ctrl186 = Me.__BuildControlURLHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl186)
        __ctrl187 = Me.__BuildControl__control377()
        __parser.AddParsedSubObject(__ctrl187)
        __ctrl188 = Me.__BuildControlPasswordCheckBox()
        __parser.AddParsedSubObject(__ctrl188)
        __ctrl189 = Me.__BuildControl__control378()
        __parser.AddParsedSubObject(__ctrl189)
        __ctrl190 = Me.__BuildControlPasswordRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl190)
        __ctrl191 = Me.__BuildControl__control379()
        __parser.AddParsedSubObject(__ctrl191)
        __ctrl192 = Me.__BuildControlPasswordHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl192)
        __ctrl193 = Me.__BuildControl__control380()
        __parser.AddParsedSubObject(__ctrl193)
        __ctrl195 = Me.__BuildControlPasswordStrengthCheckBox()
        __parser.AddParsedSubObject(__ctrl195)
        __ctrl196 = Me.__BuildControl__control381()
        __parser.AddParsedSubObject(__ctrl196)
        __ctrl197 = Me.__BuildControlPasswordStrengthRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl197)
        __ctrl198 = Me.__BuildControl__control382()
        __parser.AddParsedSubObject(__ctrl198)
        __ctrl199 = Me.__BuildControlPasswordStrengthHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl199)
        __ctrl200 = Me.__BuildControl__control383()
        __parser.AddParsedSubObject(__ctrl200)
        __ctrl201 = Me.__BuildControlExpiryDateCheckBox()
        __parser.AddParsedSubObject(__ctrl201)
        __ctrl202 = Me.__BuildControl__control384()
        __parser.AddParsedSubObject(__ctrl202)
        __ctrl203 = Me.__BuildControlExpiryDateRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl203)
        __ctrl204 = Me.__BuildControl__control385()
        __parser.AddParsedSubObject(__ctrl204)
        __ctrl206 = Me.__BuildControlExpiryDateHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl206)
        __ctrl207 = Me.__BuildControl__control386()
        __parser.AddParsedSubObject(__ctrl207)
        __ctrl208 = Me.__BuildControlNotesCheckBox()
        __parser.AddParsedSubObject(__ctrl208)
        __ctrl209 = Me.__BuildControl__control387()
        __parser.AddParsedSubObject(__ctrl209)
        __ctrl210 = Me.__BuildControlNotesRequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl210)
        __ctrl211 = Me.__BuildControl__control388()
        __parser.AddParsedSubObject(__ctrl211)
        __ctrl212 = Me.__BuildControlNotesHideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl212)
        __ctrl213 = Me.__BuildControl__control389()
        __parser.AddParsedSubObject(__ctrl213)
        __ctrl214 = Me.__BuildControlImage18()
        __parser.AddParsedSubObject(__ctrl214)
        __ctrl215 = Me.__BuildControl__control390()
        __parser.AddParsedSubObject(__ctrl215)
        __ctrl217 = Me.__BuildControlGenericField1CheckBox()
        __parser.AddParsedSubObject(__ctrl217)
        __ctrl218 = Me.__BuildControl__control391()
        __parser.AddParsedSubObject(__ctrl218)
        __ctrl219 = Me.__BuildControlGenericField1Label()
        __parser.AddParsedSubObject(__ctrl219)
        __ctrl220 = Me.__BuildControl__control392()
        __parser.AddParsedSubObject(__ctrl220)
        __ctrl221 = Me.__BuildControlGenericField1Textbox()
        __parser.AddParsedSubObject(__ctrl221)
        __ctrl222 = Me.__BuildControl__control393()
        __parser.AddParsedSubObject(__ctrl222)
        __ctrl223 = Me.__BuildControlGenericField1RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl223)
        __ctrl224 = Me.__BuildControl__control394()
        __parser.AddParsedSubObject(__ctrl224)
        __ctrl225 = Me.__BuildControlGenericField1EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl225)
        __ctrl226 = Me.__BuildControl__control395()
        __parser.AddParsedSubObject(__ctrl226)
        __ctrl228 = Me.__BuildControlGenericField1HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl228)
        __ctrl229 = Me.__BuildControl__control396()
        __parser.AddParsedSubObject(__ctrl229)
        __ctrl230 = Me.__BuildControlGenField1FieldType()
        __parser.AddParsedSubObject(__ctrl230)
        __ctrl231 = Me.__BuildControl__control405()
        __parser.AddParsedSubObject(__ctrl231)
        __ctrl232 = Me.__BuildControlPasswordField1Settings()
        __parser.AddParsedSubObject(__ctrl232)
        __ctrl233 = Me.__BuildControl__control415()
        __parser.AddParsedSubObject(__ctrl233)
        __ctrl234 = Me.__BuildControlSelectField1Settings()
        __parser.AddParsedSubObject(__ctrl234)
        __ctrl235 = Me.__BuildControl__control418()
        __parser.AddParsedSubObject(__ctrl235)
        __ctrl236 = Me.__BuildControlRadioField1Settings()
        __parser.AddParsedSubObject(__ctrl236)
        __ctrl237 = Me.__BuildControl__control421()
        __parser.AddParsedSubObject(__ctrl237)
        __ctrl239 = Me.__BuildControlGenericField2CheckBox()
        __parser.AddParsedSubObject(__ctrl239)
        __ctrl240 = Me.__BuildControl__control422()
        __parser.AddParsedSubObject(__ctrl240)
        __ctrl241 = Me.__BuildControlGenericField2Label()
        __parser.AddParsedSubObject(__ctrl241)
        __ctrl242 = Me.__BuildControl__control423()
        __parser.AddParsedSubObject(__ctrl242)
        __ctrl243 = Me.__BuildControlGenericField2Textbox()
        __parser.AddParsedSubObject(__ctrl243)
        __ctrl244 = Me.__BuildControl__control424()
        __parser.AddParsedSubObject(__ctrl244)
        __ctrl245 = Me.__BuildControlGenericField2RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl245)
        __ctrl246 = Me.__BuildControl__control425()
        __parser.AddParsedSubObject(__ctrl246)
        __ctrl247 = Me.__BuildControlGenericField2EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl247)
        __ctrl248 = Me.__BuildControl__control426()
        __parser.AddParsedSubObject(__ctrl248)
        __ctrl250 = Me.__BuildControlGenericField2HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl250)
        __ctrl251 = Me.__BuildControl__control427()
        __parser.AddParsedSubObject(__ctrl251)
        __ctrl252 = Me.__BuildControlGenField2FieldType()
        __parser.AddParsedSubObject(__ctrl252)
        __ctrl253 = Me.__BuildControl__control436()
        __parser.AddParsedSubObject(__ctrl253)
        __ctrl254 = Me.__BuildControlPasswordField2Settings()
        __parser.AddParsedSubObject(__ctrl254)
        __ctrl255 = Me.__BuildControl__control446()
        __parser.AddParsedSubObject(__ctrl255)
        __ctrl256 = Me.__BuildControlSelectField2Settings()
        __parser.AddParsedSubObject(__ctrl256)
        __ctrl257 = Me.__BuildControl__control449()
        __parser.AddParsedSubObject(__ctrl257)
        __ctrl258 = Me.__BuildControlRadioField2Settings()
        __parser.AddParsedSubObject(__ctrl258)
        __ctrl259 = Me.__BuildControl__control452()
        __parser.AddParsedSubObject(__ctrl259)
        __ctrl3 = Me.__BuildControlGenericField3CheckBox()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control453()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControlGenericField3Label()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControl__control454()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControlGenericField3Textbox()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControl__control455()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControlGenericField3RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl9)
        __ctrl10 = Me.__BuildControl__control456()
        __parser.AddParsedSubObject(__ctrl10)
        __ctrl11 = Me.__BuildControlGenericField3EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl11)
        __ctrl12 = Me.__BuildControl__control457()
        __parser.AddParsedSubObject(__ctrl12)
        __ctrl14 = Me.__BuildControlGenericField3HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl14)
        __ctrl15 = Me.__BuildControl__control458()
        __parser.AddParsedSubObject(__ctrl15)
        __ctrl16 = Me.__BuildControlGenField3FieldType()
        __parser.AddParsedSubObject(__ctrl16)
        __ctrl17 = Me.__BuildControl__control467()
        __parser.AddParsedSubObject(__ctrl17)
        __ctrl18 = Me.__BuildControlPasswordField3Settings()
        __parser.AddParsedSubObject(__ctrl18)
        __ctrl19 = Me.__BuildControl__control477()
        __parser.AddParsedSubObject(__ctrl19)
        __ctrl20 = Me.__BuildControlSelectField3Settings()
        __parser.AddParsedSubObject(__ctrl20)
        __ctrl21 = Me.__BuildControl__control480()
        __parser.AddParsedSubObject(__ctrl21)
        __ctrl22 = Me.__BuildControlRadioField3Settings()
        __parser.AddParsedSubObject(__ctrl22)
        __ctrl23 = Me.__BuildControl__control483()
        __parser.AddParsedSubObject(__ctrl23)
        __ctrl25 = Me.__BuildControlGenericField4CheckBox()
        __parser.AddParsedSubObject(__ctrl25)
        __ctrl26 = Me.__BuildControl__control484()
        __parser.AddParsedSubObject(__ctrl26)
        __ctrl27 = Me.__BuildControlGenericField4Label()
        __parser.AddParsedSubObject(__ctrl27)
        __ctrl28 = Me.__BuildControl__control485()
        __parser.AddParsedSubObject(__ctrl28)
        __ctrl29 = Me.__BuildControlGenericField4Textbox()
        __parser.AddParsedSubObject(__ctrl29)
        __ctrl30 = Me.__BuildControl__control486()
        __parser.AddParsedSubObject(__ctrl30)
        __ctrl31 = Me.__BuildControlGenericField4RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl31)
        __ctrl32 = Me.__BuildControl__control487()
        __parser.AddParsedSubObject(__ctrl32)
        __ctrl33 = Me.__BuildControlGenericField4EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl33)
        __ctrl34 = Me.__BuildControl__control488()
        __parser.AddParsedSubObject(__ctrl34)
        __ctrl36 = Me.__BuildControlGenericField4HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl36)
        __ctrl37 = Me.__BuildControl__control489()
        __parser.AddParsedSubObject(__ctrl37)
        __ctrl38 = Me.__BuildControlGenField4FieldType()
        __parser.AddParsedSubObject(__ctrl38)
        __ctrl39 = Me.__BuildControl__control498()
        __parser.AddParsedSubObject(__ctrl39)
        __ctrl40 = Me.__BuildControlPasswordField4Settings()
        __parser.AddParsedSubObject(__ctrl40)
        __ctrl41 = Me.__BuildControl__control508()
        __parser.AddParsedSubObject(__ctrl41)
        __ctrl42 = Me.__BuildControlSelectField4Settings()
        __parser.AddParsedSubObject(__ctrl42)
        __ctrl43 = Me.__BuildControl__control511()
        __parser.AddParsedSubObject(__ctrl43)
        __ctrl44 = Me.__BuildControlRadioField4Settings()
        __parser.AddParsedSubObject(__ctrl44)
        __ctrl45 = Me.__BuildControl__control514()
        __parser.AddParsedSubObject(__ctrl45)
        __ctrl47 = Me.__BuildControlGenericField5CheckBox()
        __parser.AddParsedSubObject(__ctrl47)
        __ctrl48 = Me.__BuildControl__control515()
        __parser.AddParsedSubObject(__ctrl48)
        __ctrl49 = Me.__BuildControlGenericField5Label()
        __parser.AddParsedSubObject(__ctrl49)
        __ctrl50 = Me.__BuildControl__control516()
        __parser.AddParsedSubObject(__ctrl50)
        __ctrl51 = Me.__BuildControlGenericField5Textbox()
        __parser.AddParsedSubObject(__ctrl51)
        __ctrl52 = Me.__BuildControl__control517()
        __parser.AddParsedSubObject(__ctrl52)
        __ctrl53 = Me.__BuildControlGenericField5RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl53)
        __ctrl54 = Me.__BuildControl__control518()
        __parser.AddParsedSubObject(__ctrl54)
        __ctrl55 = Me.__BuildControlGenericField5EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl55)
        __ctrl56 = Me.__BuildControl__control519()
        __parser.AddParsedSubObject(__ctrl56)
        __ctrl58 = Me.__BuildControlGenericField5HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl58)
        __ctrl59 = Me.__BuildControl__control520()
        __parser.AddParsedSubObject(__ctrl59)
        __ctrl60 = Me.__BuildControlGenField5FieldType()
        __parser.AddParsedSubObject(__ctrl60)
        __ctrl61 = Me.__BuildControl__control529()
        __parser.AddParsedSubObject(__ctrl61)
        __ctrl62 = Me.__BuildControlPasswordField5Settings()
        __parser.AddParsedSubObject(__ctrl62)
        __ctrl63 = Me.__BuildControl__control539()
        __parser.AddParsedSubObject(__ctrl63)
        __ctrl64 = Me.__BuildControlSelectField5Settings()
        __parser.AddParsedSubObject(__ctrl64)
        __ctrl65 = Me.__BuildControl__control542()
        __parser.AddParsedSubObject(__ctrl65)
        __ctrl66 = Me.__BuildControlRadioField5Settings()
        __parser.AddParsedSubObject(__ctrl66)
        __ctrl67 = Me.__BuildControl__control545()
        __parser.AddParsedSubObject(__ctrl67)
        __ctrl69 = Me.__BuildControlGenericField6CheckBox()
        __parser.AddParsedSubObject(__ctrl69)
        __ctrl70 = Me.__BuildControl__control546()
        __parser.AddParsedSubObject(__ctrl70)
        __ctrl71 = Me.__BuildControlGenericField6Label()
        __parser.AddParsedSubObject(__ctrl71)
        __ctrl72 = Me.__BuildControl__control547()
        __parser.AddParsedSubObject(__ctrl72)
        __ctrl73 = Me.__BuildControlGenericField6Textbox()
        __parser.AddParsedSubObject(__ctrl73)
        __ctrl74 = Me.__BuildControl__control548()
        __parser.AddParsedSubObject(__ctrl74)
        __ctrl75 = Me.__BuildControlGenericField6RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl75)
        __ctrl76 = Me.__BuildControl__control549()
        __parser.AddParsedSubObject(__ctrl76)
        __ctrl77 = Me.__BuildControlGenericField6EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl77)
        __ctrl78 = Me.__BuildControl__control550()
        __parser.AddParsedSubObject(__ctrl78)
        __ctrl80 = Me.__BuildControlGenericField6HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl80)
        __ctrl81 = Me.__BuildControl__control551()
        __parser.AddParsedSubObject(__ctrl81)
        __ctrl82 = Me.__BuildControlGenField6FieldType()
        __parser.AddParsedSubObject(__ctrl82)
        __ctrl83 = Me.__BuildControl__control560()
        __parser.AddParsedSubObject(__ctrl83)
        __ctrl84 = Me.__BuildControlPasswordField6Settings()
        __parser.AddParsedSubObject(__ctrl84)
        __ctrl85 = Me.__BuildControl__control570()
        __parser.AddParsedSubObject(__ctrl85)
        __ctrl86 = Me.__BuildControlSelectField6Settings()
        __parser.AddParsedSubObject(__ctrl86)
        __ctrl87 = Me.__BuildControl__control573()
        __parser.AddParsedSubObject(__ctrl87)
        __ctrl88 = Me.__BuildControlRadioField6Settings()
        __parser.AddParsedSubObject(__ctrl88)
        __ctrl89 = Me.__BuildControl__control576()
        __parser.AddParsedSubObject(__ctrl89)
        __ctrl91 = Me.__BuildControlGenericField7CheckBox()
        __parser.AddParsedSubObject(__ctrl91)
        __ctrl92 = Me.__BuildControl__control577()
        __parser.AddParsedSubObject(__ctrl92)
        __ctrl93 = Me.__BuildControlGenericField7Label()
        __parser.AddParsedSubObject(__ctrl93)
        __ctrl94 = Me.__BuildControl__control578()
        __parser.AddParsedSubObject(__ctrl94)
        __ctrl95 = Me.__BuildControlGenericField7Textbox()
        __parser.AddParsedSubObject(__ctrl95)
        __ctrl96 = Me.__BuildControl__control579()
        __parser.AddParsedSubObject(__ctrl96)
        __ctrl97 = Me.__BuildControlGenericField7RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl97)
        __ctrl98 = Me.__BuildControl__control580()
        __parser.AddParsedSubObject(__ctrl98)
        __ctrl99 = Me.__BuildControlGenericField7EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl99)
        __ctrl100 = Me.__BuildControl__control581()
        __parser.AddParsedSubObject(__ctrl100)
        __ctrl102 = Me.__BuildControlGenericField7HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl102)
        __ctrl103 = Me.__BuildControl__control582()
        __parser.AddParsedSubObject(__ctrl103)
        __ctrl104 = Me.__BuildControlGenField7FieldType()
        __parser.AddParsedSubObject(__ctrl104)
        __ctrl105 = Me.__BuildControl__control591()
        __parser.AddParsedSubObject(__ctrl105)
        __ctrl106 = Me.__BuildControlPasswordField7Settings()
        __parser.AddParsedSubObject(__ctrl106)
        __ctrl107 = Me.__BuildControl__control601()
        __parser.AddParsedSubObject(__ctrl107)
        __ctrl108 = Me.__BuildControlSelectField7Settings()
        __parser.AddParsedSubObject(__ctrl108)
        __ctrl109 = Me.__BuildControl__control604()
        __parser.AddParsedSubObject(__ctrl109)
        __ctrl110 = Me.__BuildControlRadioField7Settings()
        __parser.AddParsedSubObject(__ctrl110)
        __ctrl111 = Me.__BuildControl__control607()
        __parser.AddParsedSubObject(__ctrl111)
        __ctrl114 = Me.__BuildControlGenericField8CheckBox()
        __parser.AddParsedSubObject(__ctrl114)
        __ctrl115 = Me.__BuildControl__control608()
        __parser.AddParsedSubObject(__ctrl115)
        __ctrl116 = Me.__BuildControlGenericField8Label()
        __parser.AddParsedSubObject(__ctrl116)
        __ctrl117 = Me.__BuildControl__control609()
        __parser.AddParsedSubObject(__ctrl117)
        __ctrl118 = Me.__BuildControlGenericField8Textbox()
        __parser.AddParsedSubObject(__ctrl118)
        __ctrl119 = Me.__BuildControl__control610()
        __parser.AddParsedSubObject(__ctrl119)
        __ctrl120 = Me.__BuildControlGenericField8RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl120)
        __ctrl121 = Me.__BuildControl__control611()
        __parser.AddParsedSubObject(__ctrl121)
        __ctrl122 = Me.__BuildControlGenericField8EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl122)
        __ctrl123 = Me.__BuildControl__control612()
        __parser.AddParsedSubObject(__ctrl123)
        __ctrl125 = Me.__BuildControlGenericField8HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl125)
        __ctrl126 = Me.__BuildControl__control613()
        __parser.AddParsedSubObject(__ctrl126)
        __ctrl127 = Me.__BuildControlGenField8FieldType()
        __parser.AddParsedSubObject(__ctrl127)
        __ctrl128 = Me.__BuildControl__control622()
        __parser.AddParsedSubObject(__ctrl128)
        __ctrl129 = Me.__BuildControlPasswordField8Settings()
        __parser.AddParsedSubObject(__ctrl129)
        __ctrl130 = Me.__BuildControl__control632()
        __parser.AddParsedSubObject(__ctrl130)
        __ctrl131 = Me.__BuildControlSelectField8Settings()
        __parser.AddParsedSubObject(__ctrl131)
        __ctrl132 = Me.__BuildControl__control635()
        __parser.AddParsedSubObject(__ctrl132)
        __ctrl133 = Me.__BuildControlRadioField8Settings()
        __parser.AddParsedSubObject(__ctrl133)
        __ctrl134 = Me.__BuildControl__control638()
        __parser.AddParsedSubObject(__ctrl134)
        __ctrl136 = Me.__BuildControlGenericField9CheckBox()
        __parser.AddParsedSubObject(__ctrl136)
        __ctrl137 = Me.__BuildControl__control639()
        __parser.AddParsedSubObject(__ctrl137)
        __ctrl138 = Me.__BuildControlGenericField9Label()
        __parser.AddParsedSubObject(__ctrl138)
        __ctrl139 = Me.__BuildControl__control640()
        __parser.AddParsedSubObject(__ctrl139)
        __ctrl140 = Me.__BuildControlGenericField9Textbox()
        __parser.AddParsedSubObject(__ctrl140)
        __ctrl141 = Me.__BuildControl__control641()
        __parser.AddParsedSubObject(__ctrl141)
        __ctrl142 = Me.__BuildControlGenericField9RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl142)
        __ctrl143 = Me.__BuildControl__control642()
        __parser.AddParsedSubObject(__ctrl143)
        __ctrl144 = Me.__BuildControlGenericField9EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl144)
        __ctrl145 = Me.__BuildControl__control643()
        __parser.AddParsedSubObject(__ctrl145)
        __ctrl147 = Me.__BuildControlGenericField9HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl147)
        __ctrl148 = Me.__BuildControl__control644()
        __parser.AddParsedSubObject(__ctrl148)
        __ctrl149 = Me.__BuildControlGenField9FieldType()
        __parser.AddParsedSubObject(__ctrl149)
        __ctrl150 = Me.__BuildControl__control653()
        __parser.AddParsedSubObject(__ctrl150)
        __ctrl151 = Me.__BuildControlPasswordField9Settings()
        __parser.AddParsedSubObject(__ctrl151)
        __ctrl152 = Me.__BuildControl__control663()
        __parser.AddParsedSubObject(__ctrl152)
        __ctrl153 = Me.__BuildControlSelectField9Settings()
        __parser.AddParsedSubObject(__ctrl153)
        __ctrl154 = Me.__BuildControl__control666()
        __parser.AddParsedSubObject(__ctrl154)
        __ctrl155 = Me.__BuildControlRadioField9Settings()
        __parser.AddParsedSubObject(__ctrl155)
        __ctrl156 = Me.__BuildControl__control669()
        __parser.AddParsedSubObject(__ctrl156)
        __ctrl158 = Me.__BuildControlGenericField10CheckBox()
        __parser.AddParsedSubObject(__ctrl158)
        __ctrl159 = Me.__BuildControl__control670()
        __parser.AddParsedSubObject(__ctrl159)
        __ctrl160 = Me.__BuildControlGenericField10Label()
        __parser.AddParsedSubObject(__ctrl160)
        __ctrl161 = Me.__BuildControl__control671()
        __parser.AddParsedSubObject(__ctrl161)
        __ctrl162 = Me.__BuildControlGenericField10Textbox()
        __parser.AddParsedSubObject(__ctrl162)
        __ctrl163 = Me.__BuildControl__control672()
        __parser.AddParsedSubObject(__ctrl163)
        __ctrl164 = Me.__BuildControlGenericField10RequiredCheckBox()
        __parser.AddParsedSubObject(__ctrl164)
        __ctrl165 = Me.__BuildControl__control673()
        __parser.AddParsedSubObject(__ctrl165)
        __ctrl166 = Me.__BuildControlGenericField10EncryptCheckBox()
        __parser.AddParsedSubObject(__ctrl166)
        __ctrl167 = Me.__BuildControl__control674()
        __parser.AddParsedSubObject(__ctrl167)
        __ctrl169 = Me.__BuildControlGenericField10HideColumnCheckBox()
        __parser.AddParsedSubObject(__ctrl169)
        __ctrl170 = Me.__BuildControl__control675()
        __parser.AddParsedSubObject(__ctrl170)
        __ctrl171 = Me.__BuildControlGenField10FieldType()
        __parser.AddParsedSubObject(__ctrl171)
        __ctrl172 = Me.__BuildControl__control684()
        __parser.AddParsedSubObject(__ctrl172)
        __ctrl173 = Me.__BuildControlPasswordField10Settings()
        __parser.AddParsedSubObject(__ctrl173)
        __ctrl174 = Me.__BuildControl__control694()
        __parser.AddParsedSubObject(__ctrl174)
        __ctrl175 = Me.__BuildControlSelectField10Settings()
        __parser.AddParsedSubObject(__ctrl175)
        __ctrl176 = Me.__BuildControl__control697()
        __parser.AddParsedSubObject(__ctrl176)
        __ctrl177 = Me.__BuildControlRadioField10Settings()
        __parser.AddParsedSubObject(__ctrl177)
        __ctrl178 = Me.__BuildControl__control700()
        __parser.AddParsedSubObject(__ctrl178)

        Me.__PageInspector_SetTraceData(__parsedTemplate, Nothing, 95169, 69587, False)
        Return __parsedTemplate
    End Function

    Private Const __cell As String = "</td><td>"
    Private Const __row As String = "</td></tr><tr><td>"

    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/templates/edit.aspx"
    End Sub

    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub

    Private Sub __BuildControlTree(ByVal __ctrl As passwords_templates_edit_aspx)
        Dim __form As New Global.System.Web.UI.HtmlControls.HtmlForm
        __form.ID = "form1"
        Dim __formParser As Global.System.Web.UI.IParserAccessor = __form
        __formParser.AddParsedSubObject(Me.__BuildControlCustomizeFieldsPage())

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<!DOCTYPE html>" & vbLf & "<html><head><title>Customize Fields</title></head><body>"))
        __parser.AddParsedSubObject(__form)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</body></html>"))
    End Sub

    Private Function __BuildControl__control361() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("<table><tr><th>Field</th><th>Show</th><th>Required</th><th>Hide Column")
    End Function

    Private Function __BuildControlHintImage() As Global.System.Web.UI.WebControls.Image
        Return Me.__CreateControl(Me.HintImage, "HintImage")
    End Function

    Private Function __BuildControl__control362() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</th></tr><tr><td>Title" & __cell)
    End Function

    Private Function __BuildControlTitleCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.TitleCheckBox, "TitleCheckBox")
    End Function

    Private Function __BuildControl__control363() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlTitleRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.TitleRequiredCheckBox, "TitleRequiredCheckBox")
    End Function

    Private Function __BuildControl__control364() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlTitleHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.TitleHideColumnCheckBox, "TitleHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control365() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row & "User Name" & __cell)
    End Function

    Private Function __BuildControlUserNameCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.UserNameCheckBox, "UserNameCheckBox")
    End Function

    Private Function __BuildControl__control366() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlUserNameRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.UserNameRequiredCheckBox, "UserNameRequiredCheckBox")
    End Function

    Private Function __BuildControl__control367() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlUserNameHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.UserNameHideColumnCheckBox, "UserNameHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control368() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row & "Description" & __cell)
    End Function

    Private Function __BuildControlDescriptionCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.DescriptionCheckBox, "DescriptionCheckBox")
    End Function

    Private Function __BuildControl__control369() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlDescriptionRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.DescriptionRequiredCheckBox, "DescriptionRequiredCheckBox")
    End Function

    Private Function __BuildControl__control370() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlDescriptionHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.DescriptionHideColumnCheckBox, "DescriptionHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control371() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row & "Account Type" & __cell)
    End Function

    Private Function __BuildControlAccountTypeCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.AccountTypeCheckBox, "AccountTypeCheckBox")
    End Function

    Private Function __BuildControl__control372() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlAccountTypeRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.AccountTypeRequiredCheckBox, "AccountTypeRequiredCheckBox")
    End Function

    Private Function __BuildControl__control373() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlAccountTypeHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.AccountTypeHideColumnCheckBox, "AccountTypeHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control374() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row & "URL" & __cell)
    End Function

    Private Function __BuildControlURLCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.URLCheckBox, "URLCheckBox")
    End Function

    Private Function __BuildControl__control375() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlURLRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.URLRequiredCheckBox, "URLRequiredCheckBox")
    End Function

    Private Function __BuildControl__control376() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlURLHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.URLHideColumnCheckBox, "URLHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control377() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row & "Password" & __cell)
    End Function

    Private Function __BuildControlPasswordCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.PasswordCheckBox, "PasswordCheckBox")
    End Function

    Private Function __BuildControl__control378() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.PasswordRequiredCheckBox, "PasswordRequiredCheckBox")
    End Function

    Private Function __BuildControl__control379() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.PasswordHideColumnCheckBox, "PasswordHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control380() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row & "Password Strength" & __cell)
    End Function

    Private Function __BuildControlPasswordStrengthCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.PasswordStrengthCheckBox, "PasswordStrengthCheckBox")
    End Function

    Private Function __BuildControl__control381() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordStrengthRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.PasswordStrengthRequiredCheckBox, "PasswordStrengthRequiredCheckBox")
    End Function

    Private Function __BuildControl__control382() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordStrengthHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.PasswordStrengthHideColumnCheckBox, "PasswordStrengthHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control383() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row & "Expiry Date" & __cell)
    End Function

    Private Function __BuildControlExpiryDateCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.ExpiryDateCheckBox, "ExpiryDateCheckBox")
    End Function

    Private Function __BuildControl__control384() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlExpiryDateRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.ExpiryDateRequiredCheckBox, "ExpiryDateRequiredCheckBox")
    End Function

    Private Function __BuildControl__control385() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlExpiryDateHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.ExpiryDateHideColumnCheckBox, "ExpiryDateHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control386() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row & "Notes" & __cell)
    End Function

    Private Function __BuildControlNotesCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.NotesCheckBox, "NotesCheckBox")
    End Function

    Private Function __BuildControl__control387() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlNotesRequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.NotesRequiredCheckBox, "NotesRequiredCheckBox")
    End Function

    Private Function __BuildControl__control388() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlNotesHideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.NotesHideColumnCheckBox, "NotesHideColumnCheckBox")
    End Function

    Private Function __BuildControl__control389() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr><tr><th>Show</th><th>Field</th><th>Name</th><th>Required</th><th>Encrypt</th><th>Hide Column")
    End Function

    Private Function __BuildControlImage18() As Global.System.Web.UI.WebControls.Image
        Return Me.__CreateControl(Me.Image18, "Image18")
    End Function

    Private Function __BuildControl__control390() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</th><th>Type</th><th>Settings</th></tr><tr><td>")
    End Function

    Private Function __BuildControlGenericField1CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField1CheckBox, "GenericField1CheckBox")
    End Function

    Private Function __BuildControl__control391() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField1Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField1Label, "GenericField1Label").Text = "Generic Field 1"
        Return Me.GenericField1Label
    End Function

    Private Function __BuildControl__control392() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField1Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField1Textbox, "GenericField1Textbox")
    End Function

    Private Function __BuildControl__control393() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField1RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField1RequiredCheckBox, "GenericField1RequiredCheckBox")
    End Function

    Private Function __BuildControl__control394() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField1EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField1EncryptCheckBox, "GenericField1EncryptCheckBox")
    End Function

    Private Function __BuildControl__control395() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField1HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField1HideColumnCheckBox, "GenericField1HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control396() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField1FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField1FieldType, "GenField1FieldType"))
    End Function

    Private Function __BuildControl__control405() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField1Settings, "PasswordField1Settings", Me.__CreateControl(Me.GenField1PasswordStrengthPolicy, "GenField1PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField1PasswordGenerator, "GenField1PasswordGenerator"))
    End Function

    Private Function __BuildControl__control415() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField1Settings, "SelectField1Settings", Me.__CreateControl(Me.SelectField1Values, "SelectField1Values"))
    End Function

    Private Function __BuildControl__control418() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField1Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField1Settings, "RadioField1Settings", Me.__CreateControl(Me.RadioField1Values, "RadioField1Values"))
    End Function

    Private Function __BuildControl__control421() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField2CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField2CheckBox, "GenericField2CheckBox")
    End Function

    Private Function __BuildControl__control422() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField2Label, "GenericField2Label").Text = "Generic Field 2"
        Return Me.GenericField2Label
    End Function

    Private Function __BuildControl__control423() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField2Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField2Textbox, "GenericField2Textbox")
    End Function

    Private Function __BuildControl__control424() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField2RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField2RequiredCheckBox, "GenericField2RequiredCheckBox")
    End Function

    Private Function __BuildControl__control425() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField2EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField2EncryptCheckBox, "GenericField2EncryptCheckBox")
    End Function

    Private Function __BuildControl__control426() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField2HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField2HideColumnCheckBox, "GenericField2HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control427() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField2FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField2FieldType, "GenField2FieldType"))
    End Function

    Private Function __BuildControl__control436() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField2Settings, "PasswordField2Settings", Me.__CreateControl(Me.GenField2PasswordStrengthPolicy, "GenField2PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField2PasswordGenerator, "GenField2PasswordGenerator"))
    End Function

    Private Function __BuildControl__control446() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField2Settings, "SelectField2Settings", Me.__CreateControl(Me.SelectField2Values, "SelectField2Values"))
    End Function

    Private Function __BuildControl__control449() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField2Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField2Settings, "RadioField2Settings", Me.__CreateControl(Me.RadioField2Values, "RadioField2Values"))
    End Function

    Private Function __BuildControl__control452() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField3CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField3CheckBox, "GenericField3CheckBox")
    End Function

    Private Function __BuildControl__control453() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField3Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField3Label, "GenericField3Label").Text = "Generic Field 3"
        Return Me.GenericField3Label
    End Function

    Private Function __BuildControl__control454() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField3Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField3Textbox, "GenericField3Textbox")
    End Function

    Private Function __BuildControl__control455() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField3RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField3RequiredCheckBox, "GenericField3RequiredCheckBox")
    End Function

    Private Function __BuildControl__control456() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField3EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField3EncryptCheckBox, "GenericField3EncryptCheckBox")
    End Function

    Private Function __BuildControl__control457() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField3HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField3HideColumnCheckBox, "GenericField3HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control458() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField3FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField3FieldType, "GenField3FieldType"))
    End Function

    Private Function __BuildControl__control467() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField3Settings, "PasswordField3Settings", Me.__CreateControl(Me.GenField3PasswordStrengthPolicy, "GenField3PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField3PasswordGenerator, "GenField3PasswordGenerator"))
    End Function

    Private Function __BuildControl__control477() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField3Settings, "SelectField3Settings", Me.__CreateControl(Me.SelectField3Values, "SelectField3Values"))
    End Function

    Private Function __BuildControl__control480() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField3Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField3Settings, "RadioField3Settings", Me.__CreateControl(Me.RadioField3Values, "RadioField3Values"))
    End Function

    Private Function __BuildControl__control483() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField4CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField4CheckBox, "GenericField4CheckBox")
    End Function

    Private Function __BuildControl__control484() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField4Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField4Label, "GenericField4Label").Text = "Generic Field 4"
        Return Me.GenericField4Label
    End Function

    Private Function __BuildControl__control485() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField4Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField4Textbox, "GenericField4Textbox")
    End Function

    Private Function __BuildControl__control486() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField4RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField4RequiredCheckBox, "GenericField4RequiredCheckBox")
    End Function

    Private Function __BuildControl__control487() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField4EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField4EncryptCheckBox, "GenericField4EncryptCheckBox")
    End Function

    Private Function __BuildControl__control488() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField4HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField4HideColumnCheckBox, "GenericField4HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control489() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField4FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField4FieldType, "GenField4FieldType"))
    End Function

    Private Function __BuildControl__control498() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField4Settings, "PasswordField4Settings", Me.__CreateControl(Me.GenField4PasswordStrengthPolicy, "GenField4PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField4PasswordGenerator, "GenField4PasswordGenerator"))
    End Function

    Private Function __BuildControl__control508() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField4Settings, "SelectField4Settings", Me.__CreateControl(Me.SelectField4Values, "SelectField4Values"))
    End Function

    Private Function __BuildControl__control511() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField4Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField4Settings, "RadioField4Settings", Me.__CreateControl(Me.RadioField4Values, "RadioField4Values"))
    End Function

    Private Function __BuildControl__control514() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField5CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField5CheckBox, "GenericField5CheckBox")
    End Function

    Private Function __BuildControl__control515() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField5Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField5Label, "GenericField5Label").Text = "Generic Field 5"
        Return Me.GenericField5Label
    End Function

    Private Function __BuildControl__control516() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField5Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField5Textbox, "GenericField5Textbox")
    End Function

    Private Function __BuildControl__control517() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField5RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField5RequiredCheckBox, "GenericField5RequiredCheckBox")
    End Function

    Private Function __BuildControl__control518() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField5EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField5EncryptCheckBox, "GenericField5EncryptCheckBox")
    End Function

    Private Function __BuildControl__control519() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField5HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField5HideColumnCheckBox, "GenericField5HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control520() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField5FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField5FieldType, "GenField5FieldType"))
    End Function

    Private Function __BuildControl__control529() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField5Settings, "PasswordField5Settings", Me.__CreateControl(Me.GenField5PasswordStrengthPolicy, "GenField5PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField5PasswordGenerator, "GenField5PasswordGenerator"))
    End Function

    Private Function __BuildControl__control539() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField5Settings, "SelectField5Settings", Me.__CreateControl(Me.SelectField5Values, "SelectField5Values"))
    End Function

    Private Function __BuildControl__control542() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField5Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField5Settings, "RadioField5Settings", Me.__CreateControl(Me.RadioField5Values, "RadioField5Values"))
    End Function

    Private Function __BuildControl__control545() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField6CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField6CheckBox, "GenericField6CheckBox")
    End Function

    Private Function __BuildControl__control546() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField6Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField6Label, "GenericField6Label").Text = "Generic Field 6"
        Return Me.GenericField6Label
    End Function

    Private Function __BuildControl__control547() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField6Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField6Textbox, "GenericField6Textbox")
    End Function

    Private Function __BuildControl__control548() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField6RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField6RequiredCheckBox, "GenericField6RequiredCheckBox")
    End Function

    Private Function __BuildControl__control549() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField6EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField6EncryptCheckBox, "GenericField6EncryptCheckBox")
    End Function

    Private Function __BuildControl__control550() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField6HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField6HideColumnCheckBox, "GenericField6HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control551() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField6FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField6FieldType, "GenField6FieldType"))
    End Function

    Private Function __BuildControl__control560() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField6Settings, "PasswordField6Settings", Me.__CreateControl(Me.GenField6PasswordStrengthPolicy, "GenField6PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField6PasswordGenerator, "GenField6PasswordGenerator"))
    End Function

    Private Function __BuildControl__control570() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField6Settings, "SelectField6Settings", Me.__CreateControl(Me.SelectField6Values, "SelectField6Values"))
    End Function

    Private Function __BuildControl__control573() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField6Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField6Settings, "RadioField6Settings", Me.__CreateControl(Me.RadioField6Values, "RadioField6Values"))
    End Function

    Private Function __BuildControl__control576() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField7CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField7CheckBox, "GenericField7CheckBox")
    End Function

    Private Function __BuildControl__control577() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField7Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField7Label, "GenericField7Label").Text = "Generic Field 7"
        Return Me.GenericField7Label
    End Function

    Private Function __BuildControl__control578() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField7Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField7Textbox, "GenericField7Textbox")
    End Function

    Private Function __BuildControl__control579() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField7RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField7RequiredCheckBox, "GenericField7RequiredCheckBox")
    End Function

    Private Function __BuildControl__control580() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField7EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField7EncryptCheckBox, "GenericField7EncryptCheckBox")
    End Function

    Private Function __BuildControl__control581() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField7HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField7HideColumnCheckBox, "GenericField7HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control582() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField7FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField7FieldType, "GenField7FieldType"))
    End Function

    Private Function __BuildControl__control591() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField7Settings, "PasswordField7Settings", Me.__CreateControl(Me.GenField7PasswordStrengthPolicy, "GenField7PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField7PasswordGenerator, "GenField7PasswordGenerator"))
    End Function

    Private Function __BuildControl__control601() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField7Settings, "SelectField7Settings", Me.__CreateControl(Me.SelectField7Values, "SelectField7Values"))
    End Function

    Private Function __BuildControl__control604() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField7Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField7Settings, "RadioField7Settings", Me.__CreateControl(Me.RadioField7Values, "RadioField7Values"))
    End Function

    Private Function __BuildControl__control607() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField8CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField8CheckBox, "GenericField8CheckBox")
    End Function

    Private Function __BuildControl__control608() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField8Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField8Label, "GenericField8Label").Text = "Generic Field 8"
        Return Me.GenericField8Label
    End Function

    Private Function __BuildControl__control609() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField8Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField8Textbox, "GenericField8Textbox")
    End Function

    Private Function __BuildControl__control610() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField8RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField8RequiredCheckBox, "GenericField8RequiredCheckBox")
    End Function

    Private Function __BuildControl__control611() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField8EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField8EncryptCheckBox, "GenericField8EncryptCheckBox")
    End Function

    Private Function __BuildControl__control612() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField8HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField8HideColumnCheckBox, "GenericField8HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control613() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField8FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField8FieldType, "GenField8FieldType"))
    End Function

    Private Function __BuildControl__control622() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField8Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField8Settings, "PasswordField8Settings", Me.__CreateControl(Me.GenField8PasswordStrengthPolicy, "GenField8PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField8PasswordGenerator, "GenField8PasswordGenerator"))
    End Function

    Private Function __BuildControl__control632() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField8Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField8Settings, "SelectField8Settings", Me.__CreateControl(Me.SelectField8Values, "SelectField8Values"))
    End Function

    Private Function __BuildControl__control635() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField8Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField8Settings, "RadioField8Settings", Me.__CreateControl(Me.RadioField8Values, "RadioField8Values"))
    End Function

    Private Function __BuildControl__control638() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField9CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField9CheckBox, "GenericField9CheckBox")
    End Function

    Private Function __BuildControl__control639() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField9Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField9Label, "GenericField9Label").Text = "Generic Field 9"
        Return Me.GenericField9Label
    End Function

    Private Function __BuildControl__control640() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField9Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField9Textbox, "GenericField9Textbox")
    End Function

    Private Function __BuildControl__control641() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField9RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField9RequiredCheckBox, "GenericField9RequiredCheckBox")
    End Function

    Private Function __BuildControl__control642() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField9EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField9EncryptCheckBox, "GenericField9EncryptCheckBox")
    End Function

    Private Function __BuildControl__control643() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField9HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField9HideColumnCheckBox, "GenericField9HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control644() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField9FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField9FieldType, "GenField9FieldType"))
    End Function

    Private Function __BuildControl__control653() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField9Settings, "PasswordField9Settings", Me.__CreateControl(Me.GenField9PasswordStrengthPolicy, "GenField9PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField9PasswordGenerator, "GenField9PasswordGenerator"))
    End Function

    Private Function __BuildControl__control663() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField9Settings, "SelectField9Settings", Me.__CreateControl(Me.SelectField9Values, "SelectField9Values"))
    End Function

    Private Function __BuildControl__control666() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField9Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField9Settings, "RadioField9Settings", Me.__CreateControl(Me.RadioField9Values, "RadioField9Values"))
    End Function

    Private Function __BuildControl__control669() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__row)
    End Function

    Private Function __BuildControlGenericField10CheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField10CheckBox, "GenericField10CheckBox")
    End Function

    Private Function __BuildControl__control670() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField10Label() As Global.System.Web.UI.WebControls.Label
        Me.__CreateControl(Me.GenericField10Label, "GenericField10Label").Text = "Generic Field 10"
        Return Me.GenericField10Label
    End Function

    Private Function __BuildControl__control671() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField10Textbox() As Global.System.Web.UI.WebControls.TextBox
        Return Me.__CreateControl(Me.GenericField10Textbox, "GenericField10Textbox")
    End Function

    Private Function __BuildControl__control672() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField10RequiredCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField10RequiredCheckBox, "GenericField10RequiredCheckBox")
    End Function

    Private Function __BuildControl__control673() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField10EncryptCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField10EncryptCheckBox, "GenericField10EncryptCheckBox")
    End Function

    Private Function __BuildControl__control674() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenericField10HideColumnCheckBox() As Global.System.Web.UI.WebControls.CheckBox
        Return Me.__CreateControl(Me.GenericField10HideColumnCheckBox, "GenericField10HideColumnCheckBox")
    End Function

    Private Function __BuildControl__control675() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlGenField10FieldType() As Global.Telerik.Web.UI.RadComboBox
        Return Me.__BuildFieldType(Me.__CreateControl(Me.GenField10FieldType, "GenField10FieldType"))
    End Function

    Private Function __BuildControl__control684() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(__cell)
    End Function

    Private Function __BuildControlPasswordField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.PasswordField10Settings, "PasswordField10Settings", Me.__CreateControl(Me.GenField10PasswordStrengthPolicy, "GenField10PasswordStrengthPolicy"), Me.__CreateControl(Me.GenField10PasswordGenerator, "GenField10PasswordGenerator"))
    End Function

    Private Function __BuildControl__control694() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlSelectField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.SelectField10Settings, "SelectField10Settings", Me.__CreateControl(Me.SelectField10Values, "SelectField10Values"))
    End Function

    Private Function __BuildControl__control697() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl(" ")
    End Function

    Private Function __BuildControlRadioField10Settings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Return Me.__BuildSettings(Me.RadioField10Settings, "RadioField10Settings", Me.__CreateControl(Me.RadioField10Values, "RadioField10Values"))
    End Function

    Private Function __BuildControl__control700() As Global.System.Web.UI.LiteralControl
        Return New Global.System.Web.UI.LiteralControl("</td></tr></table>")
    End Function

    Private Function __CreateControl(Of T As {Global.System.Web.UI.Control, New})(ByRef field As T, ByVal id As String) As T
        field = New T()
        field.ApplyStyleSheetSkin(Me)
        field.ID = id
        Return field
    End Function

    Private Function __BuildFieldType(ByVal list As Global.Telerik.Web.UI.RadComboBox) As Global.Telerik.Web.UI.RadComboBox
        For Each itemText As String In New String() {"Text", "Password", "Select List", "Radio Buttons"}
            list.Items.Add(New Global.Telerik.Web.UI.RadComboBoxItem With {.Text = itemText, .Value = itemText})
        Next
        Return list
    End Function

    Private Function __BuildSettings(ByRef panel As Global.System.Web.UI.HtmlControls.HtmlGenericControl, ByVal id As String, ByVal ParamArray children() As Global.System.Web.UI.Control) As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Me.__CreateControl(panel, id).TagName = "div"
        Dim __parser As Global.System.Web.UI.IParserAccessor = panel
        For Each child In children
            __parser.AddParsedSubObject(child)
        Next
        Return panel
    End Function

    Private Sub __PageInspector_SetTraceData(ByVal control As Object, ByVal data As Object, ByVal offset As Integer, ByVal length As Integer, ByVal isLiteral As Boolean)
        Global.System.Diagnostics.Trace.WriteLine(String.Format("{0}: source offset {1}, length {2}", control, offset, length))
    End Sub


End Class
End Namespace
