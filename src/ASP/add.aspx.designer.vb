Option Strict On
Option Explicit On

Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_templates_add_aspx
    Inherits Global.passwords_templates_add

    '''<summary>
    '''CustomizeFieldsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CustomizeFieldsPage As Global.Telerik.Web.UI.RadPageView

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCustomizeFieldsPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        CustomizeFieldsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "CustomizeFieldsPage"
        Dim literal356 As LiteralControl = __BuildControl__control356()
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(literal356)
        Dim ctlHintImage As WebControls.Image = __BuildControlHintImage()
        parser.AddParsedSubObject(ctlHintImage)
        Dim literal357 As LiteralControl = __BuildControl__control357()
        parser.AddParsedSubObject(literal357)
        Dim ctlTitleCheckBox As WebControls.CheckBox = __BuildControlTitleCheckBox()
        parser.AddParsedSubObject(ctlTitleCheckBox)
        Dim literal358 As LiteralControl = __BuildControl__control358()
        parser.AddParsedSubObject(literal358)
        Dim ctlTitleRequiredCheckBox As WebControls.CheckBox = __BuildControlTitleRequiredCheckBox()
        parser.AddParsedSubObject(ctlTitleRequiredCheckBox)
        Dim literal359 As LiteralControl = __BuildControl__control359()
        parser.AddParsedSubObject(literal359)
        Dim ctlTitleHideColumnCheckBox As WebControls.CheckBox = __BuildControlTitleHideColumnCheckBox()
        parser.AddParsedSubObject(ctlTitleHideColumnCheckBox)
        Dim literal360 As LiteralControl = __BuildControl__control360()
        parser.AddParsedSubObject(literal360)
        Dim ctlUserNameCheckBox As WebControls.CheckBox = __BuildControlUserNameCheckBox()
        parser.AddParsedSubObject(ctlUserNameCheckBox)
        Dim literal361 As LiteralControl = __BuildControl__control361()
        parser.AddParsedSubObject(literal361)
        Dim ctlUserNameRequiredCheckBox As WebControls.CheckBox = __BuildControlUserNameRequiredCheckBox()
        parser.AddParsedSubObject(ctlUserNameRequiredCheckBox)
        Dim literal362 As LiteralControl = __BuildControl__control362()
        parser.AddParsedSubObject(literal362)
        Dim ctlUserNameHideColumnCheckBox As WebControls.CheckBox = __BuildControlUserNameHideColumnCheckBox()
        parser.AddParsedSubObject(ctlUserNameHideColumnCheckBox)
        Dim literal363 As LiteralControl = __BuildControl__control363()
        parser.AddParsedSubObject(literal363)
        Dim ctlDescriptionCheckBox As WebControls.CheckBox = __BuildControlDescriptionCheckBox()
        parser.AddParsedSubObject(ctlDescriptionCheckBox)
        Dim literal364 As LiteralControl = __BuildControl__control364()
        parser.AddParsedSubObject(literal364)
        Dim ctlDescriptionRequiredCheckBox As WebControls.CheckBox = __BuildControlDescriptionRequiredCheckBox()
        parser.AddParsedSubObject(ctlDescriptionRequiredCheckBox)
        Dim literal365 As LiteralControl = __BuildControl__control365()
        parser.AddParsedSubObject(literal365)
        Dim ctlDescriptionHideColumnCheckBox As WebControls.CheckBox = __BuildControlDescriptionHideColumnCheckBox()
        parser.AddParsedSubObject(ctlDescriptionHideColumnCheckBox)
        Dim literal366 As LiteralControl = __BuildControl__control366()
        parser.AddParsedSubObject(literal366)
        Dim ctlAccountTypeCheckBox As WebControls.CheckBox = __BuildControlAccountTypeCheckBox()
        parser.AddParsedSubObject(ctlAccountTypeCheckBox)
        Dim literal367 As LiteralControl = __BuildControl__control367()
        parser.AddParsedSubObject(literal367)
        Dim ctlAccountTypeRequiredCheckBox As WebControls.CheckBox = __BuildControlAccountTypeRequiredCheckBox()
        parser.AddParsedSubObject(ctlAccountTypeRequiredCheckBox)
        Dim literal368 As LiteralControl = __BuildControl__control368()
        parser.AddParsedSubObject(literal368)
        Dim ctlAccountTypeHideColumnCheckBox As WebControls.CheckBox = __BuildControlAccountTypeHideColumnCheckBox()
        parser.AddParsedSubObject(ctlAccountTypeHideColumnCheckBox)
        Dim literal369 As LiteralControl = __BuildControl__control369()
        parser.AddParsedSubObject(literal369)
        Dim ctlURLCheckBox As WebControls.CheckBox = __BuildControlURLCheckBox()
        parser.AddParsedSubObject(ctlURLCheckBox)
        Dim literal370 As LiteralControl = __BuildControl__control370()
        parser.AddParsedSubObject(literal370)
        Dim ctlURLRequiredCheckBox As WebControls.CheckBox = __BuildControlURLRequiredCheckBox()
        parser.AddParsedSubObject(ctlURLRequiredCheckBox)
        Dim literal371 As LiteralControl = __BuildControl__control371()
        parser.AddParsedSubObject(literal371)
        Dim ctlURLHideColumnCheckBox As WebControls.CheckBox = __BuildControlURLHideColumnCheckBox()
        parser.AddParsedSubObject(ctlURLHideColumnCheckBox)
        Dim literal372 As LiteralControl = __BuildControl__control372()
        parser.AddParsedSubObject(literal372)
        Dim ctlPasswordCheckBox As WebControls.CheckBox = __BuildControlPasswordCheckBox()
        parser.AddParsedSubObject(ctlPasswordCheckBox)
        Dim literal373 As LiteralControl = __BuildControl__control373()
        parser.AddParsedSubObject(literal373)
        Dim ctlPasswordRequiredCheckBox As WebControls.CheckBox = __BuildControlPasswordRequiredCheckBox()
        parser.AddParsedSubObject(ctlPasswordRequiredCheckBox)
        Dim literal374 As LiteralControl = __BuildControl__control374()
        parser.AddParsedSubObject(literal374)
        Dim ctlPasswordHideColumnCheckBox As WebControls.CheckBox = __BuildControlPasswordHideColumnCheckBox()
        parser.AddParsedSubObject(ctlPasswordHideColumnCheckBox)
        Dim literal375 As LiteralControl = __BuildControl__control375()
        parser.AddParsedSubObject(literal375)
        Dim ctlPasswordStrengthCheckBox As WebControls.CheckBox = __BuildControlPasswordStrengthCheckBox()
        parser.AddParsedSubObject(ctlPasswordStrengthCheckBox)
        Dim literal376 As LiteralControl = __BuildControl__control376()
        parser.AddParsedSubObject(literal376)
        Dim ctlPasswordStrengthRequiredCheckBox As WebControls.CheckBox = __BuildControlPasswordStrengthRequiredCheckBox()
        parser.AddParsedSubObject(ctlPasswordStrengthRequiredCheckBox)
        Dim literal377 As LiteralControl = __BuildControl__control377()
        parser.AddParsedSubObject(literal377)
        Dim ctlPasswordStrengthHideColumnCheckBox As WebControls.CheckBox = __BuildControlPasswordStrengthHideColumnCheckBox()
        parser.AddParsedSubObject(ctlPasswordStrengthHideColumnCheckBox)
        Dim literal378 As LiteralControl = __BuildControl__control378()
        parser.AddParsedSubObject(literal378)
        Dim ctlExpiryDateCheckBox As WebControls.CheckBox = __BuildControlExpiryDateCheckBox()
        parser.AddParsedSubObject(ctlExpiryDateCheckBox)
        Dim literal379 As LiteralControl = __BuildControl__control379()
        parser.AddParsedSubObject(literal379)
        Dim ctlExpiryDateRequiredCheckBox As WebControls.CheckBox = __BuildControlExpiryDateRequiredCheckBox()
        parser.AddParsedSubObject(ctlExpiryDateRequiredCheckBox)
        Dim literal380 As LiteralControl = __BuildControl__control380()
        parser.AddParsedSubObject(literal380)
        Dim ctlExpiryDateHideColumnCheckBox As WebControls.CheckBox = __BuildControlExpiryDateHideColumnCheckBox()
        parser.AddParsedSubObject(ctlExpiryDateHideColumnCheckBox)
        Dim literal381 As LiteralControl = __BuildControl__control381()
        parser.AddParsedSubObject(literal381)
        Dim ctlNotesCheckBox As WebControls.CheckBox = __BuildControlNotesCheckBox()
        parser.AddParsedSubObject(ctlNotesCheckBox)
        Dim literal382 As LiteralControl = __BuildControl__control382()
        parser.AddParsedSubObject(literal382)
        Dim ctlNotesRequiredCheckBox As WebControls.CheckBox = __BuildControlNotesRequiredCheckBox()
        parser.AddParsedSubObject(ctlNotesRequiredCheckBox)
        Dim literal383 As LiteralControl = __BuildControl__control383()
        parser.AddParsedSubObject(literal383)
        Dim ctlNotesHideColumnCheckBox As WebControls.CheckBox = __BuildControlNotesHideColumnCheckBox()
        parser.AddParsedSubObject(ctlNotesHideColumnCheckBox)
        Dim literal384 As LiteralControl = __BuildControl__control384()
        parser.AddParsedSubObject(literal384)
        Dim ctlImage18 As WebControls.Image = __BuildControlImage18()
        parser.AddParsedSubObject(ctlImage18)
        Dim literal385 As LiteralControl = __BuildControl__control385()
        parser.AddParsedSubObject(literal385)

        Dim ctlGenericField1CheckBox As WebControls.CheckBox = __BuildControlGenericField1CheckBox()
        parser.AddParsedSubObject(ctlGenericField1CheckBox)
        Dim literal386 As LiteralControl = __BuildControl__control386()
        parser.AddParsedSubObject(literal386)
        Dim ctlGenericField1Label As WebControls.Label = __BuildControlGenericField1Label()
        parser.AddParsedSubObject(ctlGenericField1Label)
        Dim literal387 As LiteralControl = __BuildControl__control387()
        parser.AddParsedSubObject(literal387)
        Dim ctlGenericField1Textbox As WebControls.TextBox = __BuildControlGenericField1Textbox()
        parser.AddParsedSubObject(ctlGenericField1Textbox)
        Dim literal388 As LiteralControl = __BuildControl__control388()
        parser.AddParsedSubObject(literal388)
        Dim ctlGenericField1RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField1RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField1RequiredCheckBox)
        Dim literal389 As LiteralControl = __BuildControl__control389()
        parser.AddParsedSubObject(literal389)
        Dim ctlGenericField1EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField1EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField1EncryptCheckBox)
        Dim literal390 As LiteralControl = __BuildControl__control390()
        parser.AddParsedSubObject(literal390)
        Dim ctlGenericField1HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField1HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField1HideColumnCheckBox)
        Dim literal391 As LiteralControl = __BuildControl__control391()
        parser.AddParsedSubObject(literal391)
        Dim ctlGenField1FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField1FieldType()
        parser.AddParsedSubObject(ctlGenField1FieldType)
        Dim literal400 As LiteralControl = __BuildControl__control400()
        parser.AddParsedSubObject(literal400)
        Dim ctlPasswordField1Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField1Settings()
        parser.AddParsedSubObject(ctlPasswordField1Settings)
        Dim literal410 As LiteralControl = __BuildControl__control410()
        parser.AddParsedSubObject(literal410)
        Dim ctlSelectField1Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField1Settings()
        parser.AddParsedSubObject(ctlSelectField1Settings)
        Dim literal413 As LiteralControl = __BuildControl__control413()
        parser.AddParsedSubObject(literal413)
        Dim ctlRadioField1Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField1Settings()
        parser.AddParsedSubObject(ctlRadioField1Settings)
        Dim literal416 As LiteralControl = __BuildControl__control416()
        parser.AddParsedSubObject(literal416)

        Dim ctlGenericField2CheckBox As WebControls.CheckBox = __BuildControlGenericField2CheckBox()
        parser.AddParsedSubObject(ctlGenericField2CheckBox)
        Dim literal417 As LiteralControl = __BuildControl__control417()
        parser.AddParsedSubObject(literal417)
        Dim ctlGenericField2Label As WebControls.Label = __BuildControlGenericField2Label()
        parser.AddParsedSubObject(ctlGenericField2Label)
        Dim literal418 As LiteralControl = __BuildControl__control418()
        parser.AddParsedSubObject(literal418)
        Dim ctlGenericField2Textbox As WebControls.TextBox = __BuildControlGenericField2Textbox()
        parser.AddParsedSubObject(ctlGenericField2Textbox)
        Dim literal419 As LiteralControl = __BuildControl__control419()
        parser.AddParsedSubObject(literal419)
        Dim ctlGenericField2RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField2RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField2RequiredCheckBox)
        Dim literal420 As LiteralControl = __BuildControl__control420()
        parser.AddParsedSubObject(literal420)
        Dim ctlGenericField2EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField2EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField2EncryptCheckBox)
        Dim literal421 As LiteralControl = __BuildControl__control421()
        parser.AddParsedSubObject(literal421)
        Dim ctlGenericField2HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField2HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField2HideColumnCheckBox)
        Dim literal422 As LiteralControl = __BuildControl__control422()
        parser.AddParsedSubObject(literal422)
        Dim ctlGenField2FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField2FieldType()
        parser.AddParsedSubObject(ctlGenField2FieldType)
        Dim literal431 As LiteralControl = __BuildControl__control431()
        parser.AddParsedSubObject(literal431)
        Dim ctlPasswordField2Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField2Settings()
        parser.AddParsedSubObject(ctlPasswordField2Settings)
        Dim literal441 As LiteralControl = __BuildControl__control441()
        parser.AddParsedSubObject(literal441)
        Dim ctlSelectField2Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField2Settings()
        parser.AddParsedSubObject(ctlSelectField2Settings)
        Dim literal444 As LiteralControl = __BuildControl__control444()
        parser.AddParsedSubObject(literal444)
        Dim ctlRadioField2Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField2Settings()
        parser.AddParsedSubObject(ctlRadioField2Settings)
        Dim literal447 As LiteralControl = __BuildControl__control447()
        parser.AddParsedSubObject(literal447)

        Dim ctlGenericField3CheckBox As WebControls.CheckBox = __BuildControlGenericField3CheckBox()
        parser.AddParsedSubObject(ctlGenericField3CheckBox)
        Dim literal448 As LiteralControl = __BuildControl__control448()
        parser.AddParsedSubObject(literal448)
        Dim ctlGenericField3Label As WebControls.Label = __BuildControlGenericField3Label()
        parser.AddParsedSubObject(ctlGenericField3Label)
        Dim literal449 As LiteralControl = __BuildControl__control449()
        parser.AddParsedSubObject(literal449)
        Dim ctlGenericField3Textbox As WebControls.TextBox = __BuildControlGenericField3Textbox()
        parser.AddParsedSubObject(ctlGenericField3Textbox)
        Dim literal450 As LiteralControl = __BuildControl__control450()
        parser.AddParsedSubObject(literal450)
        Dim ctlGenericField3RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField3RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField3RequiredCheckBox)
        Dim literal451 As LiteralControl = __BuildControl__control451()
        parser.AddParsedSubObject(literal451)
        Dim ctlGenericField3EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField3EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField3EncryptCheckBox)
        Dim literal452 As LiteralControl = __BuildControl__control452()
        parser.AddParsedSubObject(literal452)
        Dim ctlGenericField3HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField3HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField3HideColumnCheckBox)
        Dim literal453 As LiteralControl = __BuildControl__control453()
        parser.AddParsedSubObject(literal453)
        Dim ctlGenField3FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField3FieldType()
        parser.AddParsedSubObject(ctlGenField3FieldType)
        Dim literal462 As LiteralControl = __BuildControl__control462()
        parser.AddParsedSubObject(literal462)
        Dim ctlPasswordField3Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField3Settings()
        parser.AddParsedSubObject(ctlPasswordField3Settings)
        Dim literal472 As LiteralControl = __BuildControl__control472()
        parser.AddParsedSubObject(literal472)
        Dim ctlSelectField3Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField3Settings()
        parser.AddParsedSubObject(ctlSelectField3Settings)
        Dim literal475 As LiteralControl = __BuildControl__control475()
        parser.AddParsedSubObject(literal475)
        Dim ctlRadioField3Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField3Settings()
        parser.AddParsedSubObject(ctlRadioField3Settings)
        Dim literal478 As LiteralControl = __BuildControl__control478()
        parser.AddParsedSubObject(literal478)

        Dim ctlGenericField4CheckBox As WebControls.CheckBox = __BuildControlGenericField4CheckBox()
        parser.AddParsedSubObject(ctlGenericField4CheckBox)
        Dim literal479 As LiteralControl = __BuildControl__control479()
        parser.AddParsedSubObject(literal479)
        Dim ctlGenericField4Label As WebControls.Label = __BuildControlGenericField4Label()
        parser.AddParsedSubObject(ctlGenericField4Label)
        Dim literal480 As LiteralControl = __BuildControl__control480()
        parser.AddParsedSubObject(literal480)
        Dim ctlGenericField4Textbox As WebControls.TextBox = __BuildControlGenericField4Textbox()
        parser.AddParsedSubObject(ctlGenericField4Textbox)
        Dim literal481 As LiteralControl = __BuildControl__control481()
        parser.AddParsedSubObject(literal481)
        Dim ctlGenericField4RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField4RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField4RequiredCheckBox)
        Dim literal482 As LiteralControl = __BuildControl__control482()
        parser.AddParsedSubObject(literal482)
        Dim ctlGenericField4EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField4EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField4EncryptCheckBox)
        Dim literal483 As LiteralControl = __BuildControl__control483()
        parser.AddParsedSubObject(literal483)
        Dim ctlGenericField4HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField4HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField4HideColumnCheckBox)
        Dim literal484 As LiteralControl = __BuildControl__control484()
        parser.AddParsedSubObject(literal484)
        Dim ctlGenField4FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField4FieldType()
        parser.AddParsedSubObject(ctlGenField4FieldType)
        Dim literal493 As LiteralControl = __BuildControl__control493()
        parser.AddParsedSubObject(literal493)
        Dim ctlPasswordField4Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField4Settings()
        parser.AddParsedSubObject(ctlPasswordField4Settings)
        Dim literal503 As LiteralControl = __BuildControl__control503()
        parser.AddParsedSubObject(literal503)
        Dim ctlSelectField4Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField4Settings()
        parser.AddParsedSubObject(ctlSelectField4Settings)
        Dim literal506 As LiteralControl = __BuildControl__control506()
        parser.AddParsedSubObject(literal506)
        Dim ctlRadioField4Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField4Settings()
        parser.AddParsedSubObject(ctlRadioField4Settings)
        Dim literal509 As LiteralControl = __BuildControl__control509()
        parser.AddParsedSubObject(literal509)

        Dim ctlGenericField5CheckBox As WebControls.CheckBox = __BuildControlGenericField5CheckBox()
        parser.AddParsedSubObject(ctlGenericField5CheckBox)
        Dim literal510 As LiteralControl = __BuildControl__control510()
        parser.AddParsedSubObject(literal510)
        Dim ctlGenericField5Label As WebControls.Label = __BuildControlGenericField5Label()
        parser.AddParsedSubObject(ctlGenericField5Label)
        Dim literal511 As LiteralControl = __BuildControl__control511()
        parser.AddParsedSubObject(literal511)
        Dim ctlGenericField5Textbox As WebControls.TextBox = __BuildControlGenericField5Textbox()
        parser.AddParsedSubObject(ctlGenericField5Textbox)
        Dim literal512 As LiteralControl = __BuildControl__control512()
        parser.AddParsedSubObject(literal512)
        Dim ctlGenericField5RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField5RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField5RequiredCheckBox)
        Dim literal513 As LiteralControl = __BuildControl__control513()
        parser.AddParsedSubObject(literal513)
        Dim ctlGenericField5EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField5EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField5EncryptCheckBox)
        Dim literal514 As LiteralControl = __BuildControl__control514()
        parser.AddParsedSubObject(literal514)
        Dim ctlGenericField5HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField5HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField5HideColumnCheckBox)
        Dim literal515 As LiteralControl = __BuildControl__control515()
        parser.AddParsedSubObject(literal515)
        Dim ctlGenField5FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField5FieldType()
        parser.AddParsedSubObject(ctlGenField5FieldType)
        Dim literal524 As LiteralControl = __BuildControl__control524()
        parser.AddParsedSubObject(literal524)
        Dim ctlPasswordField5Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField5Settings()
        parser.AddParsedSubObject(ctlPasswordField5Settings)
        Dim literal534 As LiteralControl = __BuildControl__control534()
        parser.AddParsedSubObject(literal534)
        Dim ctlSelectField5Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField5Settings()
        parser.AddParsedSubObject(ctlSelectField5Settings)
        Dim literal537 As LiteralControl = __BuildControl__control537()
        parser.AddParsedSubObject(literal537)
        Dim ctlRadioField5Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField5Settings()
        parser.AddParsedSubObject(ctlRadioField5Settings)
        Dim literal540 As LiteralControl = __BuildControl__control540()
        parser.AddParsedSubObject(literal540)

        Dim ctlGenericField6CheckBox As WebControls.CheckBox = __BuildControlGenericField6CheckBox()
        parser.AddParsedSubObject(ctlGenericField6CheckBox)
        Dim literal541 As LiteralControl = __BuildControl__control541()
        parser.AddParsedSubObject(literal541)
        Dim ctlGenericField6Label As WebControls.Label = __BuildControlGenericField6Label()
        parser.AddParsedSubObject(ctlGenericField6Label)
        Dim literal542 As LiteralControl = __BuildControl__control542()
        parser.AddParsedSubObject(literal542)
        Dim ctlGenericField6Textbox As WebControls.TextBox = __BuildControlGenericField6Textbox()
        parser.AddParsedSubObject(ctlGenericField6Textbox)
        Dim literal543 As LiteralControl = __BuildControl__control543()
        parser.AddParsedSubObject(literal543)
        Dim ctlGenericField6RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField6RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField6RequiredCheckBox)
        Dim literal544 As LiteralControl = __BuildControl__control544()
        parser.AddParsedSubObject(literal544)
        Dim ctlGenericField6EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField6EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField6EncryptCheckBox)
        Dim literal545 As LiteralControl = __BuildControl__control545()
        parser.AddParsedSubObject(literal545)
        Dim ctlGenericField6HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField6HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField6HideColumnCheckBox)
        Dim literal546 As LiteralControl = __BuildControl__control546()
        parser.AddParsedSubObject(literal546)
        Dim ctlGenField6FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField6FieldType()
        parser.AddParsedSubObject(ctlGenField6FieldType)
        Dim literal555 As LiteralControl = __BuildControl__control555()
        parser.AddParsedSubObject(literal555)
        Dim ctlPasswordField6Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField6Settings()
        parser.AddParsedSubObject(ctlPasswordField6Settings)
        Dim literal565 As LiteralControl = __BuildControl__control565()
        parser.AddParsedSubObject(literal565)
        Dim ctlSelectField6Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField6Settings()
        parser.AddParsedSubObject(ctlSelectField6Settings)
        Dim literal568 As LiteralControl = __BuildControl__control568()
        parser.AddParsedSubObject(literal568)
        Dim ctlRadioField6Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField6Settings()
        parser.AddParsedSubObject(ctlRadioField6Settings)
        Dim literal571 As LiteralControl = __BuildControl__control571()
        parser.AddParsedSubObject(literal571)

        Dim ctlGenericField7CheckBox As WebControls.CheckBox = __BuildControlGenericField7CheckBox()
        parser.AddParsedSubObject(ctlGenericField7CheckBox)
        Dim literal572 As LiteralControl = __BuildControl__control572()
        parser.AddParsedSubObject(literal572)
        Dim ctlGenericField7Label As WebControls.Label = __BuildControlGenericField7Label()
        parser.AddParsedSubObject(ctlGenericField7Label)
        Dim literal573 As LiteralControl = __BuildControl__control573()
        parser.AddParsedSubObject(literal573)
        Dim ctlGenericField7Textbox As WebControls.TextBox = __BuildControlGenericField7Textbox()
        parser.AddParsedSubObject(ctlGenericField7Textbox)
        Dim literal574 As LiteralControl = __BuildControl__control574()
        parser.AddParsedSubObject(literal574)
        Dim ctlGenericField7RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField7RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField7RequiredCheckBox)
        Dim literal575 As LiteralControl = __BuildControl__control575()
        parser.AddParsedSubObject(literal575)
        Dim ctlGenericField7EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField7EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField7EncryptCheckBox)
        Dim literal576 As LiteralControl = __BuildControl__control576()
        parser.AddParsedSubObject(literal576)
        Dim ctlGenericField7HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField7HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField7HideColumnCheckBox)
        Dim literal577 As LiteralControl = __BuildControl__control577()
        parser.AddParsedSubObject(literal577)
        Dim ctlGenField7FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField7FieldType()
        parser.AddParsedSubObject(ctlGenField7FieldType)
        Dim literal586 As LiteralControl = __BuildControl__control586()
        parser.AddParsedSubObject(literal586)
        Dim ctlPasswordField7Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField7Settings()
        parser.AddParsedSubObject(ctlPasswordField7Settings)
        Dim literal596 As LiteralControl = __BuildControl__control596()
        parser.AddParsedSubObject(literal596)
        Dim ctlSelectField7Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField7Settings()
        parser.AddParsedSubObject(ctlSelectField7Settings)
        Dim literal599 As LiteralControl = __BuildControl__control599()
        parser.AddParsedSubObject(literal599)
        Dim ctlRadioField7Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField7Settings()
        parser.AddParsedSubObject(ctlRadioField7Settings)
        Dim literal602 As LiteralControl = __BuildControl__control602()
        parser.AddParsedSubObject(literal602)

        Dim ctlGenericField8CheckBox As WebControls.CheckBox = __BuildControlGenericField8CheckBox()
        parser.AddParsedSubObject(ctlGenericField8CheckBox)
        Dim literal603 As LiteralControl = __BuildControl__control603()
        parser.AddParsedSubObject(literal603)
        Dim ctlGenericField8Label As WebControls.Label = __BuildControlGenericField8Label()
        parser.AddParsedSubObject(ctlGenericField8Label)
        Dim literal604 As LiteralControl = __BuildControl__control604()
        parser.AddParsedSubObject(literal604)
        Dim ctlGenericField8Textbox As WebControls.TextBox = __BuildControlGenericField8Textbox()
        parser.AddParsedSubObject(ctlGenericField8Textbox)
        Dim literal605 As LiteralControl = __BuildControl__control605()
        parser.AddParsedSubObject(literal605)
        Dim ctlGenericField8RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField8RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField8RequiredCheckBox)
        Dim literal606 As LiteralControl = __BuildControl__control606()
        parser.AddParsedSubObject(literal606)
        Dim ctlGenericField8EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField8EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField8EncryptCheckBox)
        Dim literal607 As LiteralControl = __BuildControl__control607()
        parser.AddParsedSubObject(literal607)
        Dim ctlGenericField8HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField8HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField8HideColumnCheckBox)
        Dim literal608 As LiteralControl = __BuildControl__control608()
        parser.AddParsedSubObject(literal608)
        Dim ctlGenField8FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField8FieldType()
        parser.AddParsedSubObject(ctlGenField8FieldType)
        Dim literal617 As LiteralControl = __BuildControl__control617()
        parser.AddParsedSubObject(literal617)
        Dim ctlPasswordField8Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField8Settings()
        parser.AddParsedSubObject(ctlPasswordField8Settings)
        Dim literal627 As LiteralControl = __BuildControl__control627()
        parser.AddParsedSubObject(literal627)
        Dim ctlSelectField8Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField8Settings()
        parser.AddParsedSubObject(ctlSelectField8Settings)
        Dim literal630 As LiteralControl = __BuildControl__control630()
        parser.AddParsedSubObject(literal630)
        Dim ctlRadioField8Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField8Settings()
        parser.AddParsedSubObject(ctlRadioField8Settings)
        Dim literal633 As LiteralControl = __BuildControl__control633()
        parser.AddParsedSubObject(literal633)

        Dim ctlGenericField9CheckBox As WebControls.CheckBox = __BuildControlGenericField9CheckBox()
        parser.AddParsedSubObject(ctlGenericField9CheckBox)
        Dim literal634 As LiteralControl = __BuildControl__control634()
        parser.AddParsedSubObject(literal634)
        Dim ctlGenericField9Label As WebControls.Label = __BuildControlGenericField9Label()
        parser.AddParsedSubObject(ctlGenericField9Label)
        Dim literal635 As LiteralControl = __BuildControl__control635()
        parser.AddParsedSubObject(literal635)
        Dim ctlGenericField9Textbox As WebControls.TextBox = __BuildControlGenericField9Textbox()
        parser.AddParsedSubObject(ctlGenericField9Textbox)
        Dim literal636 As LiteralControl = __BuildControl__control636()
        parser.AddParsedSubObject(literal636)
        Dim ctlGenericField9RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField9RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField9RequiredCheckBox)
        Dim literal637 As LiteralControl = __BuildControl__control637()
        parser.AddParsedSubObject(literal637)
        Dim ctlGenericField9EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField9EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField9EncryptCheckBox)
        Dim literal638 As LiteralControl = __BuildControl__control638()
        parser.AddParsedSubObject(literal638)
        Dim ctlGenericField9HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField9HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField9HideColumnCheckBox)
        Dim literal639 As LiteralControl = __BuildControl__control639()
        parser.AddParsedSubObject(literal639)
        Dim ctlGenField9FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField9FieldType()
        parser.AddParsedSubObject(ctlGenField9FieldType)
        Dim literal648 As LiteralControl = __BuildControl__control648()
        parser.AddParsedSubObject(literal648)
        Dim ctlPasswordField9Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField9Settings()
        parser.AddParsedSubObject(ctlPasswordField9Settings)
        Dim literal658 As LiteralControl = __BuildControl__control658()
        parser.AddParsedSubObject(literal658)
        Dim ctlSelectField9Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField9Settings()
        parser.AddParsedSubObject(ctlSelectField9Settings)
        Dim literal661 As LiteralControl = __BuildControl__control661()
        parser.AddParsedSubObject(literal661)
        Dim ctlRadioField9Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField9Settings()
        parser.AddParsedSubObject(ctlRadioField9Settings)
        Dim literal664 As LiteralControl = __BuildControl__control664()
        parser.AddParsedSubObject(literal664)

        Dim ctlGenericField10CheckBox As WebControls.CheckBox = __BuildControlGenericField10CheckBox()
        parser.AddParsedSubObject(ctlGenericField10CheckBox)
        Dim literal665 As LiteralControl = __BuildControl__control665()
        parser.AddParsedSubObject(literal665)
        Dim ctlGenericField10Label As WebControls.Label = __BuildControlGenericField10Label()
        parser.AddParsedSubObject(ctlGenericField10Label)
        Dim literal666 As LiteralControl = __BuildControl__control666()
        parser.AddParsedSubObject(literal666)
        Dim ctlGenericField10Textbox As WebControls.TextBox = __BuildControlGenericField10Textbox()
        parser.AddParsedSubObject(ctlGenericField10Textbox)
        Dim literal667 As LiteralControl = __BuildControl__control667()
        parser.AddParsedSubObject(literal667)
        Dim ctlGenericField10RequiredCheckBox As WebControls.CheckBox = __BuildControlGenericField10RequiredCheckBox()
        parser.AddParsedSubObject(ctlGenericField10RequiredCheckBox)
        Dim literal668 As LiteralControl = __BuildControl__control668()
        parser.AddParsedSubObject(literal668)
        Dim ctlGenericField10EncryptCheckBox As WebControls.CheckBox = __BuildControlGenericField10EncryptCheckBox()
        parser.AddParsedSubObject(ctlGenericField10EncryptCheckBox)
        Dim literal669 As LiteralControl = __BuildControl__control669()
        parser.AddParsedSubObject(literal669)
        Dim ctlGenericField10HideColumnCheckBox As WebControls.CheckBox = __BuildControlGenericField10HideColumnCheckBox()
        parser.AddParsedSubObject(ctlGenericField10HideColumnCheckBox)
        Dim literal670 As LiteralControl = __BuildControl__control670()
        parser.AddParsedSubObject(literal670)
        Dim ctlGenField10FieldType As Global.Telerik.Web.UI.RadComboBox = __BuildControlGenField10FieldType()
        parser.AddParsedSubObject(ctlGenField10FieldType)
        Dim literal679 As LiteralControl = __BuildControl__control679()
        parser.AddParsedSubObject(literal679)
        Dim ctlPasswordField10Settings As HtmlControls.HtmlGenericControl = __BuildControlPasswordField10Settings()
        parser.AddParsedSubObject(ctlPasswordField10Settings)
        Dim literal689 As LiteralControl = __BuildControl__control689()
        parser.AddParsedSubObject(literal689)
        Dim ctlSelectField10Settings As HtmlControls.HtmlGenericControl = __BuildControlSelectField10Settings()
        parser.AddParsedSubObject(ctlSelectField10Settings)
        Dim literal692 As LiteralControl = __BuildControl__control692()
        parser.AddParsedSubObject(literal692)
        Dim ctlRadioField10Settings As HtmlControls.HtmlGenericControl = __BuildControlRadioField10Settings()
        parser.AddParsedSubObject(ctlRadioField10Settings)
        Dim literal695 As LiteralControl = __BuildControl__control695()
        parser.AddParsedSubObject(literal695)

        Dim traceData(4) As Object
        traceData(0) = pageView
        traceData(1) = Nothing
        traceData(2) = 93400
        traceData(3) = 66917
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return pageView
    End Function

    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        AppRelativeVirtualPath = "~/passwords/templates/add.aspx"
        __BuildControlTree(Me)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ctrl As passwords_templates_add_aspx)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("<!DOCTYPE html>" & vbCrLf & "<html><head><title>Add password template</title></head><body>"))
        Dim form As New HtmlControls.HtmlForm()
        form.ID = "form1"
        CType(form, IParserAccessor).AddParsedSubObject(__BuildControlCustomizeFieldsPage())
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl("</body></html>"))
    End Sub

    Private Sub __PageInspector_SetTraceData(parameters As Object())
        Trace.Write("PageInspector", String.Format("{0}: offset {1}, length {2}", CType(parameters(0), Control).ID, parameters(2), parameters(3)))
    End Sub

    Private Function Build(Of T As Control)(ctl As T, id As String) As T
        ctl.ApplyStyleSheetSkin(Me)
        ctl.ID = id
        Return ctl
    End Function

    Private Function Combo(id As String, ParamArray texts As String()) As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox = Build(New Global.Telerik.Web.UI.RadComboBox(), id)
        For Each text As String In texts
            comboBox.Items.Add(New Global.Telerik.Web.UI.RadComboBoxItem(text, text))
        Next
        comboBox.Items(0).Selected = True
        Return comboBox
    End Function

    Private Function Panel(id As String, ParamArray content As Object()) As HtmlControls.HtmlGenericControl
        Dim div As HtmlControls.HtmlGenericControl = Build(New HtmlControls.HtmlGenericControl("div"), id)
        Dim parser As IParserAccessor = div
        For Each part As Object In content
            parser.AddParsedSubObject(If(TypeOf part Is Control, part, New LiteralControl(CStr(part))))
        Next
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control356() As LiteralControl
        Return New LiteralControl("<div class=""hint"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHintImage() As WebControls.Image
        HintImage = Build(New WebControls.Image() With {.ImageUrl = "~/images/hint.gif"}, "HintImage")
        Return HintImage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As LiteralControl
        Return New LiteralControl(" Choose the fields that passwords made from this template show.</div><table class=""standardFields""><tr><th>Field</th><th>Show</th><th>Required</th><th>Hide column</th></tr><tr><td>Title</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleCheckBox() As WebControls.CheckBox
        TitleCheckBox = Build(New WebControls.CheckBox(), "TitleCheckBox")
        Return TitleCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleRequiredCheckBox() As WebControls.CheckBox
        TitleRequiredCheckBox = Build(New WebControls.CheckBox(), "TitleRequiredCheckBox")
        Return TitleRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleHideColumnCheckBox() As WebControls.CheckBox
        TitleHideColumnCheckBox = Build(New WebControls.CheckBox(), "TitleHideColumnCheckBox")
        Return TitleHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control360() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>User name</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserNameCheckBox() As WebControls.CheckBox
        UserNameCheckBox = Build(New WebControls.CheckBox(), "UserNameCheckBox")
        Return UserNameCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control361() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserNameRequiredCheckBox() As WebControls.CheckBox
        UserNameRequiredCheckBox = Build(New WebControls.CheckBox(), "UserNameRequiredCheckBox")
        Return UserNameRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control362() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserNameHideColumnCheckBox() As WebControls.CheckBox
        UserNameHideColumnCheckBox = Build(New WebControls.CheckBox(), "UserNameHideColumnCheckBox")
        Return UserNameHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control363() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>Description</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionCheckBox() As WebControls.CheckBox
        DescriptionCheckBox = Build(New WebControls.CheckBox(), "DescriptionCheckBox")
        Return DescriptionCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control364() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionRequiredCheckBox() As WebControls.CheckBox
        DescriptionRequiredCheckBox = Build(New WebControls.CheckBox(), "DescriptionRequiredCheckBox")
        Return DescriptionRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control365() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionHideColumnCheckBox() As WebControls.CheckBox
        DescriptionHideColumnCheckBox = Build(New WebControls.CheckBox(), "DescriptionHideColumnCheckBox")
        Return DescriptionHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control366() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>Account type</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeCheckBox() As WebControls.CheckBox
        AccountTypeCheckBox = Build(New WebControls.CheckBox(), "AccountTypeCheckBox")
        Return AccountTypeCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control367() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeRequiredCheckBox() As WebControls.CheckBox
        AccountTypeRequiredCheckBox = Build(New WebControls.CheckBox(), "AccountTypeRequiredCheckBox")
        Return AccountTypeRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control368() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeHideColumnCheckBox() As WebControls.CheckBox
        AccountTypeHideColumnCheckBox = Build(New WebControls.CheckBox(), "AccountTypeHideColumnCheckBox")
        Return AccountTypeHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control369() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>URL</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLCheckBox() As WebControls.CheckBox
        URLCheckBox = Build(New WebControls.CheckBox(), "URLCheckBox")
        Return URLCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control370() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLRequiredCheckBox() As WebControls.CheckBox
        URLRequiredCheckBox = Build(New WebControls.CheckBox(), "URLRequiredCheckBox")
        Return URLRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control371() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLHideColumnCheckBox() As WebControls.CheckBox
        URLHideColumnCheckBox = Build(New WebControls.CheckBox(), "URLHideColumnCheckBox")
        Return URLHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control372() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>Password</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordCheckBox() As WebControls.CheckBox
        PasswordCheckBox = Build(New WebControls.CheckBox(), "PasswordCheckBox")
        Return PasswordCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control373() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordRequiredCheckBox() As WebControls.CheckBox
        PasswordRequiredCheckBox = Build(New WebControls.CheckBox(), "PasswordRequiredCheckBox")
        Return PasswordRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control374() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordHideColumnCheckBox() As WebControls.CheckBox
        PasswordHideColumnCheckBox = Build(New WebControls.CheckBox(), "PasswordHideColumnCheckBox")
        Return PasswordHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>Password strength</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthCheckBox() As WebControls.CheckBox
        PasswordStrengthCheckBox = Build(New WebControls.CheckBox(), "PasswordStrengthCheckBox")
        Return PasswordStrengthCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control376() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthRequiredCheckBox() As WebControls.CheckBox
        PasswordStrengthRequiredCheckBox = Build(New WebControls.CheckBox(), "PasswordStrengthRequiredCheckBox")
        Return PasswordStrengthRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthHideColumnCheckBox() As WebControls.CheckBox
        PasswordStrengthHideColumnCheckBox = Build(New WebControls.CheckBox(), "PasswordStrengthHideColumnCheckBox")
        Return PasswordStrengthHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>Expiry date</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateCheckBox() As WebControls.CheckBox
        ExpiryDateCheckBox = Build(New WebControls.CheckBox(), "ExpiryDateCheckBox")
        Return ExpiryDateCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateRequiredCheckBox() As WebControls.CheckBox
        ExpiryDateRequiredCheckBox = Build(New WebControls.CheckBox(), "ExpiryDateRequiredCheckBox")
        Return ExpiryDateRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control380() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateHideColumnCheckBox() As WebControls.CheckBox
        ExpiryDateHideColumnCheckBox = Build(New WebControls.CheckBox(), "ExpiryDateHideColumnCheckBox")
        Return ExpiryDateHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>Notes</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotesCheckBox() As WebControls.CheckBox
        NotesCheckBox = Build(New WebControls.CheckBox(), "NotesCheckBox")
        Return NotesCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotesRequiredCheckBox() As WebControls.CheckBox
        NotesRequiredCheckBox = Build(New WebControls.CheckBox(), "NotesRequiredCheckBox")
        Return NotesRequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotesHideColumnCheckBox() As WebControls.CheckBox
        NotesHideColumnCheckBox = Build(New WebControls.CheckBox(), "NotesHideColumnCheckBox")
        Return NotesHideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As LiteralControl
        Return New LiteralControl("</td></tr></table>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage18() As WebControls.Image
        Image18 = Build(New WebControls.Image() With {.ImageUrl = "~/images/fields.gif"}, "Image18")
        Return Image18
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As LiteralControl
        Return New LiteralControl("<table class=""customFields""><tr><th>Show</th><th>Caption</th><th>Name</th><th>Required</th><th>Encrypt</th><th>Hide column</th><th>Type</th></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1CheckBox() As WebControls.CheckBox
        GenericField1CheckBox = Build(New WebControls.CheckBox(), "GenericField1CheckBox")
        Return GenericField1CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Label() As WebControls.Label
        GenericField1Label = Build(New WebControls.Label() With {.Text = "Field 1"}, "GenericField1Label")
        Return GenericField1Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Textbox() As WebControls.TextBox
        GenericField1Textbox = Build(New WebControls.TextBox(), "GenericField1Textbox")
        Return GenericField1Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1RequiredCheckBox() As WebControls.CheckBox
        GenericField1RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField1RequiredCheckBox")
        Return GenericField1RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1EncryptCheckBox() As WebControls.CheckBox
        GenericField1EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField1EncryptCheckBox")
        Return GenericField1EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control390() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1HideColumnCheckBox() As WebControls.CheckBox
        GenericField1HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField1HideColumnCheckBox")
        Return GenericField1HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control391() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField1FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField1FieldType = Combo("GenField1FieldType", "Text", "Password", "Select", "Radio")
        Return GenField1FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField1Settings() As HtmlControls.HtmlGenericControl
        GenField1PasswordStrengthPolicy = Combo("GenField1PasswordStrengthPolicy", "Default")
        GenField1PasswordGenerator = Combo("GenField1PasswordGenerator", "Default")
        PasswordField1Settings = Panel("PasswordField1Settings", "Password strength policy: ", GenField1PasswordStrengthPolicy, " Password generator: ", GenField1PasswordGenerator)
        Return PasswordField1Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control410() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField1Settings() As HtmlControls.HtmlGenericControl
        SelectField1Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField1Values")
        SelectField1Settings = Panel("SelectField1Settings", "Select values, one a line: ", SelectField1Values)
        Return SelectField1Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control413() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField1Settings() As HtmlControls.HtmlGenericControl
        RadioField1Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField1Values")
        RadioField1Settings = Panel("RadioField1Settings", "Radio values, one a line: ", RadioField1Values)
        Return RadioField1Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control416() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2CheckBox() As WebControls.CheckBox
        GenericField2CheckBox = Build(New WebControls.CheckBox(), "GenericField2CheckBox")
        Return GenericField2CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control417() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Label() As WebControls.Label
        GenericField2Label = Build(New WebControls.Label() With {.Text = "Field 2"}, "GenericField2Label")
        Return GenericField2Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control418() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Textbox() As WebControls.TextBox
        GenericField2Textbox = Build(New WebControls.TextBox(), "GenericField2Textbox")
        Return GenericField2Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control419() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2RequiredCheckBox() As WebControls.CheckBox
        GenericField2RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField2RequiredCheckBox")
        Return GenericField2RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control420() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2EncryptCheckBox() As WebControls.CheckBox
        GenericField2EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField2EncryptCheckBox")
        Return GenericField2EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control421() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2HideColumnCheckBox() As WebControls.CheckBox
        GenericField2HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField2HideColumnCheckBox")
        Return GenericField2HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField2FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField2FieldType = Combo("GenField2FieldType", "Text", "Password", "Select", "Radio")
        Return GenField2FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control431() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField2Settings() As HtmlControls.HtmlGenericControl
        GenField2PasswordStrengthPolicy = Combo("GenField2PasswordStrengthPolicy", "Default")
        GenField2PasswordGenerator = Combo("GenField2PasswordGenerator", "Default")
        PasswordField2Settings = Panel("PasswordField2Settings", "Password strength policy: ", GenField2PasswordStrengthPolicy, " Password generator: ", GenField2PasswordGenerator)
        Return PasswordField2Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control441() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField2Settings() As HtmlControls.HtmlGenericControl
        SelectField2Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField2Values")
        SelectField2Settings = Panel("SelectField2Settings", "Select values, one a line: ", SelectField2Values)
        Return SelectField2Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control444() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField2Settings() As HtmlControls.HtmlGenericControl
        RadioField2Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField2Values")
        RadioField2Settings = Panel("RadioField2Settings", "Radio values, one a line: ", RadioField2Values)
        Return RadioField2Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control447() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3CheckBox() As WebControls.CheckBox
        GenericField3CheckBox = Build(New WebControls.CheckBox(), "GenericField3CheckBox")
        Return GenericField3CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control448() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Label() As WebControls.Label
        GenericField3Label = Build(New WebControls.Label() With {.Text = "Field 3"}, "GenericField3Label")
        Return GenericField3Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control449() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Textbox() As WebControls.TextBox
        GenericField3Textbox = Build(New WebControls.TextBox(), "GenericField3Textbox")
        Return GenericField3Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control450() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3RequiredCheckBox() As WebControls.CheckBox
        GenericField3RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField3RequiredCheckBox")
        Return GenericField3RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3EncryptCheckBox() As WebControls.CheckBox
        GenericField3EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField3EncryptCheckBox")
        Return GenericField3EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3HideColumnCheckBox() As WebControls.CheckBox
        GenericField3HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField3HideColumnCheckBox")
        Return GenericField3HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField3FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField3FieldType = Combo("GenField3FieldType", "Text", "Password", "Select", "Radio")
        Return GenField3FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control462() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField3Settings() As HtmlControls.HtmlGenericControl
        GenField3PasswordStrengthPolicy = Combo("GenField3PasswordStrengthPolicy", "Default")
        GenField3PasswordGenerator = Combo("GenField3PasswordGenerator", "Default")
        PasswordField3Settings = Panel("PasswordField3Settings", "Password strength policy: ", GenField3PasswordStrengthPolicy, " Password generator: ", GenField3PasswordGenerator)
        Return PasswordField3Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control472() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField3Settings() As HtmlControls.HtmlGenericControl
        SelectField3Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField3Values")
        SelectField3Settings = Panel("SelectField3Settings", "Select values, one a line: ", SelectField3Values)
        Return SelectField3Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control475() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField3Settings() As HtmlControls.HtmlGenericControl
        RadioField3Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField3Values")
        RadioField3Settings = Panel("RadioField3Settings", "Radio values, one a line: ", RadioField3Values)
        Return RadioField3Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control478() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4CheckBox() As WebControls.CheckBox
        GenericField4CheckBox = Build(New WebControls.CheckBox(), "GenericField4CheckBox")
        Return GenericField4CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control479() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Label() As WebControls.Label
        GenericField4Label = Build(New WebControls.Label() With {.Text = "Field 4"}, "GenericField4Label")
        Return GenericField4Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control480() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Textbox() As WebControls.TextBox
        GenericField4Textbox = Build(New WebControls.TextBox(), "GenericField4Textbox")
        Return GenericField4Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control481() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4RequiredCheckBox() As WebControls.CheckBox
        GenericField4RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField4RequiredCheckBox")
        Return GenericField4RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control482() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4EncryptCheckBox() As WebControls.CheckBox
        GenericField4EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField4EncryptCheckBox")
        Return GenericField4EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control483() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4HideColumnCheckBox() As WebControls.CheckBox
        GenericField4HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField4HideColumnCheckBox")
        Return GenericField4HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control484() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField4FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField4FieldType = Combo("GenField4FieldType", "Text", "Password", "Select", "Radio")
        Return GenField4FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control493() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField4Settings() As HtmlControls.HtmlGenericControl
        GenField4PasswordStrengthPolicy = Combo("GenField4PasswordStrengthPolicy", "Default")
        GenField4PasswordGenerator = Combo("GenField4PasswordGenerator", "Default")
        PasswordField4Settings = Panel("PasswordField4Settings", "Password strength policy: ", GenField4PasswordStrengthPolicy, " Password generator: ", GenField4PasswordGenerator)
        Return PasswordField4Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control503() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField4Settings() As HtmlControls.HtmlGenericControl
        SelectField4Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField4Values")
        SelectField4Settings = Panel("SelectField4Settings", "Select values, one a line: ", SelectField4Values)
        Return SelectField4Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control506() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField4Settings() As HtmlControls.HtmlGenericControl
        RadioField4Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField4Values")
        RadioField4Settings = Panel("RadioField4Settings", "Radio values, one a line: ", RadioField4Values)
        Return RadioField4Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5CheckBox() As WebControls.CheckBox
        GenericField5CheckBox = Build(New WebControls.CheckBox(), "GenericField5CheckBox")
        Return GenericField5CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control510() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Label() As WebControls.Label
        GenericField5Label = Build(New WebControls.Label() With {.Text = "Field 5"}, "GenericField5Label")
        Return GenericField5Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control511() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Textbox() As WebControls.TextBox
        GenericField5Textbox = Build(New WebControls.TextBox(), "GenericField5Textbox")
        Return GenericField5Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control512() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5RequiredCheckBox() As WebControls.CheckBox
        GenericField5RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField5RequiredCheckBox")
        Return GenericField5RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control513() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5EncryptCheckBox() As WebControls.CheckBox
        GenericField5EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField5EncryptCheckBox")
        Return GenericField5EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control514() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5HideColumnCheckBox() As WebControls.CheckBox
        GenericField5HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField5HideColumnCheckBox")
        Return GenericField5HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control515() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField5FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField5FieldType = Combo("GenField5FieldType", "Text", "Password", "Select", "Radio")
        Return GenField5FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control524() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField5Settings() As HtmlControls.HtmlGenericControl
        GenField5PasswordStrengthPolicy = Combo("GenField5PasswordStrengthPolicy", "Default")
        GenField5PasswordGenerator = Combo("GenField5PasswordGenerator", "Default")
        PasswordField5Settings = Panel("PasswordField5Settings", "Password strength policy: ", GenField5PasswordStrengthPolicy, " Password generator: ", GenField5PasswordGenerator)
        Return PasswordField5Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control534() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField5Settings() As HtmlControls.HtmlGenericControl
        SelectField5Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField5Values")
        SelectField5Settings = Panel("SelectField5Settings", "Select values, one a line: ", SelectField5Values)
        Return SelectField5Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control537() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField5Settings() As HtmlControls.HtmlGenericControl
        RadioField5Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField5Values")
        RadioField5Settings = Panel("RadioField5Settings", "Radio values, one a line: ", RadioField5Values)
        Return RadioField5Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control540() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6CheckBox() As WebControls.CheckBox
        GenericField6CheckBox = Build(New WebControls.CheckBox(), "GenericField6CheckBox")
        Return GenericField6CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control541() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Label() As WebControls.Label
        GenericField6Label = Build(New WebControls.Label() With {.Text = "Field 6"}, "GenericField6Label")
        Return GenericField6Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control542() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Textbox() As WebControls.TextBox
        GenericField6Textbox = Build(New WebControls.TextBox(), "GenericField6Textbox")
        Return GenericField6Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control543() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6RequiredCheckBox() As WebControls.CheckBox
        GenericField6RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField6RequiredCheckBox")
        Return GenericField6RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control544() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6EncryptCheckBox() As WebControls.CheckBox
        GenericField6EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField6EncryptCheckBox")
        Return GenericField6EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control545() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6HideColumnCheckBox() As WebControls.CheckBox
        GenericField6HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField6HideColumnCheckBox")
        Return GenericField6HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control546() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField6FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField6FieldType = Combo("GenField6FieldType", "Text", "Password", "Select", "Radio")
        Return GenField6FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control555() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField6Settings() As HtmlControls.HtmlGenericControl
        GenField6PasswordStrengthPolicy = Combo("GenField6PasswordStrengthPolicy", "Default")
        GenField6PasswordGenerator = Combo("GenField6PasswordGenerator", "Default")
        PasswordField6Settings = Panel("PasswordField6Settings", "Password strength policy: ", GenField6PasswordStrengthPolicy, " Password generator: ", GenField6PasswordGenerator)
        Return PasswordField6Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control565() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField6Settings() As HtmlControls.HtmlGenericControl
        SelectField6Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField6Values")
        SelectField6Settings = Panel("SelectField6Settings", "Select values, one a line: ", SelectField6Values)
        Return SelectField6Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control568() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField6Settings() As HtmlControls.HtmlGenericControl
        RadioField6Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField6Values")
        RadioField6Settings = Panel("RadioField6Settings", "Radio values, one a line: ", RadioField6Values)
        Return RadioField6Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control571() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7CheckBox() As WebControls.CheckBox
        GenericField7CheckBox = Build(New WebControls.CheckBox(), "GenericField7CheckBox")
        Return GenericField7CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control572() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Label() As WebControls.Label
        GenericField7Label = Build(New WebControls.Label() With {.Text = "Field 7"}, "GenericField7Label")
        Return GenericField7Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control573() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Textbox() As WebControls.TextBox
        GenericField7Textbox = Build(New WebControls.TextBox(), "GenericField7Textbox")
        Return GenericField7Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control574() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7RequiredCheckBox() As WebControls.CheckBox
        GenericField7RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField7RequiredCheckBox")
        Return GenericField7RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control575() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7EncryptCheckBox() As WebControls.CheckBox
        GenericField7EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField7EncryptCheckBox")
        Return GenericField7EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control576() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7HideColumnCheckBox() As WebControls.CheckBox
        GenericField7HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField7HideColumnCheckBox")
        Return GenericField7HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control577() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField7FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField7FieldType = Combo("GenField7FieldType", "Text", "Password", "Select", "Radio")
        Return GenField7FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control586() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField7Settings() As HtmlControls.HtmlGenericControl
        GenField7PasswordStrengthPolicy = Combo("GenField7PasswordStrengthPolicy", "Default")
        GenField7PasswordGenerator = Combo("GenField7PasswordGenerator", "Default")
        PasswordField7Settings = Panel("PasswordField7Settings", "Password strength policy: ", GenField7PasswordStrengthPolicy, " Password generator: ", GenField7PasswordGenerator)
        Return PasswordField7Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control596() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField7Settings() As HtmlControls.HtmlGenericControl
        SelectField7Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField7Values")
        SelectField7Settings = Panel("SelectField7Settings", "Select values, one a line: ", SelectField7Values)
        Return SelectField7Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control599() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField7Settings() As HtmlControls.HtmlGenericControl
        RadioField7Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField7Values")
        RadioField7Settings = Panel("RadioField7Settings", "Radio values, one a line: ", RadioField7Values)
        Return RadioField7Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control602() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8CheckBox() As WebControls.CheckBox
        GenericField8CheckBox = Build(New WebControls.CheckBox(), "GenericField8CheckBox")
        Return GenericField8CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control603() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Label() As WebControls.Label
        GenericField8Label = Build(New WebControls.Label() With {.Text = "Field 8"}, "GenericField8Label")
        Return GenericField8Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control604() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Textbox() As WebControls.TextBox
        GenericField8Textbox = Build(New WebControls.TextBox(), "GenericField8Textbox")
        Return GenericField8Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control605() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8RequiredCheckBox() As WebControls.CheckBox
        GenericField8RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField8RequiredCheckBox")
        Return GenericField8RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control606() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8EncryptCheckBox() As WebControls.CheckBox
        GenericField8EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField8EncryptCheckBox")
        Return GenericField8EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control607() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8HideColumnCheckBox() As WebControls.CheckBox
        GenericField8HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField8HideColumnCheckBox")
        Return GenericField8HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control608() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField8FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField8FieldType = Combo("GenField8FieldType", "Text", "Password", "Select", "Radio")
        Return GenField8FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control617() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField8Settings() As HtmlControls.HtmlGenericControl
        GenField8PasswordStrengthPolicy = Combo("GenField8PasswordStrengthPolicy", "Default")
        GenField8PasswordGenerator = Combo("GenField8PasswordGenerator", "Default")
        PasswordField8Settings = Panel("PasswordField8Settings", "Password strength policy: ", GenField8PasswordStrengthPolicy, " Password generator: ", GenField8PasswordGenerator)
        Return PasswordField8Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control627() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField8Settings() As HtmlControls.HtmlGenericControl
        SelectField8Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField8Values")
        SelectField8Settings = Panel("SelectField8Settings", "Select values, one a line: ", SelectField8Values)
        Return SelectField8Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control630() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField8Settings() As HtmlControls.HtmlGenericControl
        RadioField8Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField8Values")
        RadioField8Settings = Panel("RadioField8Settings", "Radio values, one a line: ", RadioField8Values)
        Return RadioField8Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control633() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9CheckBox() As WebControls.CheckBox
        GenericField9CheckBox = Build(New WebControls.CheckBox(), "GenericField9CheckBox")
        Return GenericField9CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control634() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Label() As WebControls.Label
        GenericField9Label = Build(New WebControls.Label() With {.Text = "Field 9"}, "GenericField9Label")
        Return GenericField9Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Textbox() As WebControls.TextBox
        GenericField9Textbox = Build(New WebControls.TextBox(), "GenericField9Textbox")
        Return GenericField9Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control636() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9RequiredCheckBox() As WebControls.CheckBox
        GenericField9RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField9RequiredCheckBox")
        Return GenericField9RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control637() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9EncryptCheckBox() As WebControls.CheckBox
        GenericField9EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField9EncryptCheckBox")
        Return GenericField9EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control638() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9HideColumnCheckBox() As WebControls.CheckBox
        GenericField9HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField9HideColumnCheckBox")
        Return GenericField9HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control639() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField9FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField9FieldType = Combo("GenField9FieldType", "Text", "Password", "Select", "Radio")
        Return GenField9FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control648() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField9Settings() As HtmlControls.HtmlGenericControl
        GenField9PasswordStrengthPolicy = Combo("GenField9PasswordStrengthPolicy", "Default")
        GenField9PasswordGenerator = Combo("GenField9PasswordGenerator", "Default")
        PasswordField9Settings = Panel("PasswordField9Settings", "Password strength policy: ", GenField9PasswordStrengthPolicy, " Password generator: ", GenField9PasswordGenerator)
        Return PasswordField9Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control658() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField9Settings() As HtmlControls.HtmlGenericControl
        SelectField9Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField9Values")
        SelectField9Settings = Panel("SelectField9Settings", "Select values, one a line: ", SelectField9Values)
        Return SelectField9Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control661() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField9Settings() As HtmlControls.HtmlGenericControl
        RadioField9Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField9Values")
        RadioField9Settings = Panel("RadioField9Settings", "Radio values, one a line: ", RadioField9Values)
        Return RadioField9Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control664() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10CheckBox() As WebControls.CheckBox
        GenericField10CheckBox = Build(New WebControls.CheckBox(), "GenericField10CheckBox")
        Return GenericField10CheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control665() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Label() As WebControls.Label
        GenericField10Label = Build(New WebControls.Label() With {.Text = "Field 10"}, "GenericField10Label")
        Return GenericField10Label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control666() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Textbox() As WebControls.TextBox
        GenericField10Textbox = Build(New WebControls.TextBox(), "GenericField10Textbox")
        Return GenericField10Textbox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control667() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10RequiredCheckBox() As WebControls.CheckBox
        GenericField10RequiredCheckBox = Build(New WebControls.CheckBox(), "GenericField10RequiredCheckBox")
        Return GenericField10RequiredCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control668() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10EncryptCheckBox() As WebControls.CheckBox
        GenericField10EncryptCheckBox = Build(New WebControls.CheckBox(), "GenericField10EncryptCheckBox")
        Return GenericField10EncryptCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control669() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10HideColumnCheckBox() As WebControls.CheckBox
        GenericField10HideColumnCheckBox = Build(New WebControls.CheckBox(), "GenericField10HideColumnCheckBox")
        Return GenericField10HideColumnCheckBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control670() As LiteralControl
        Return New LiteralControl("</td><td>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenField10FieldType() As Global.Telerik.Web.UI.RadComboBox
        GenField10FieldType = Combo("GenField10FieldType", "Text", "Password", "Select", "Radio")
        Return GenField10FieldType
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control679() As LiteralControl
        Return New LiteralControl("</td></tr><tr><td colspan=""7"">")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordField10Settings() As HtmlControls.HtmlGenericControl
        GenField10PasswordStrengthPolicy = Combo("GenField10PasswordStrengthPolicy", "Default")
        GenField10PasswordGenerator = Combo("GenField10PasswordGenerator", "Default")
        PasswordField10Settings = Panel("PasswordField10Settings", "Password strength policy: ", GenField10PasswordStrengthPolicy, " Password generator: ", GenField10PasswordGenerator)
        Return PasswordField10Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control689() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelectField10Settings() As HtmlControls.HtmlGenericControl
        SelectField10Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "SelectField10Values")
        SelectField10Settings = Panel("SelectField10Settings", "Select values, one a line: ", SelectField10Values)
        Return SelectField10Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control692() As LiteralControl
        Return New LiteralControl("")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioField10Settings() As HtmlControls.HtmlGenericControl
        RadioField10Values = Build(New WebControls.TextBox() With {.TextMode = WebControls.TextBoxMode.MultiLine}, "RadioField10Values")
        RadioField10Settings = Panel("RadioField10Settings", "Radio values, one a line: ", RadioField10Values)
        Return RadioField10Settings
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control695() As LiteralControl
        Return New LiteralControl("</td></tr></table>")
    End Function
End Class
End Namespace
