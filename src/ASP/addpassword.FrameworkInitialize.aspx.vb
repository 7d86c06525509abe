' Assembles the server control tree for the add-password page. FrameworkInitialize runs first: it
' sets up the string resource, calls __BuildControlTree, registers file dependencies and disables
' request validation. __BuildControlTree adds the page's opening markup, head, form and closing
' markup in sequence. The form builder nests a script manager, timer, AJAX manager and the outer
' container div, and that div in turn holds the password-generator options, the ten generic-field
' settings, the validators, the hidden fields and the action buttons. Every builder appends
' children through IParserAccessor.AddParsedSubObject, so the order of calls is the order in which
' the HTML renders.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits passwords_shared_addpassword

    ''' <summary>
    ''' Builds the outer container div that holds nearly every form field on the page. It first
    ''' assigns the div to the page's outerPageContainer field, so other page code can reach the div
    ''' before and after it is filled. It then appends an alternating run of literal markup and
    ''' server controls. Because AddParsedSubObject appends in call order, each literal is the HTML
    ''' between the control before it and the one after it. Moving one builder call without its
    ''' neighbouring literal would break the surrounding markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlouterPageContainer() As HtmlGenericControl
        Dim outerDiv As New HtmlGenericControl("div")
        ' The page field must be set here, inside the builder, because this method is the only
        ' place the div instance is created.
        outerPageContainer = outerDiv
        outerDiv.ID = "outerPageContainer"
        ' IAttributeAccessor writes the attribute text as given, so the class and the inline style
        ' (including the !important override) reach the browser unchanged.
        CType(outerDiv, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(outerDiv, IAttributeAccessor).SetAttribute("style", "overflow: auto !important;")
        ' Holds the markup that comes before the AJAX panel. It is built and appended first so it
        ' renders ahead of the panel.
        Dim literal201 As LiteralControl = __BuildControl__control201()
        Dim parser As IParserAccessor = CType(outerDiv, IParserAccessor)
        parser.AddParsedSubObject(literal201)

        ' The RadAjaxPanel comes from its own builder and carries the page's main visible content.
        ' Everything after it in this method is appended after the panel inside the same div.
        Dim mainPanelControl As RadAjaxPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelControl)
        Dim literal863 As LiteralControl = __BuildControl__control863()
        parser.AddParsedSubObject(literal863)
        ' These controls carry the password-generator options: include alpha/special, include word
        ' phrases, minimum and maximum length, and the character-class checkboxes. Each comes from
        ' its own builder and sits between two literals.
        Dim pgIncludeAlphaSpecialControl As CheckBox = __BuildControlPG_IncludeAlphaSpecial()
        parser.AddParsedSubObject(pgIncludeAlphaSpecialControl)
        Dim literal864 As LiteralControl = __BuildControl__control864()
        parser.AddParsedSubObject(literal864)
        Dim pgIncludeWordPhrasesControl As CheckBox = __BuildControlPG_IncludeWordPhrases()
        parser.AddParsedSubObject(pgIncludeWordPhrasesControl)
        Dim literal865 As LiteralControl = __BuildControl__control865()
        parser.AddParsedSubObject(literal865)
        ' Minimum and maximum length are TextBoxes rather than numeric controls, so any range
        ' check on them has to happen in code that reads their Text.
        Dim minLengthControl As TextBox = __BuildControlMinLength()
        parser.AddParsedSubObject(minLengthControl)
        Dim literal866 As LiteralControl = __BuildControl__control866()
        parser.AddParsedSubObject(literal866)
        Dim maxLengthControl As TextBox = __BuildControlMaxLength()
        parser.AddParsedSubObject(maxLengthControl)
        Dim literal867 As LiteralControl = __BuildControl__control867()
        parser.AddParsedSubObject(literal867)
        Dim lowerCaseCharsControl As CheckBox = __BuildControlLowerCaseChars()
        parser.AddParsedSubObject(lowerCaseCharsControl)
        Dim literal868 As LiteralControl = __BuildControl__control868()
        parser.AddParsedSubObject(literal868)
        Dim upperCaseCharsControl As CheckBox = __BuildControlUpperCaseChars()
        parser.AddParsedSubObject(upperCaseCharsControl)
        Dim literal869 As LiteralControl = __BuildControl__control869()
        parser.AddParsedSubObject(literal869)
        Dim numberCharsControl As CheckBox = __BuildControlNumberChars()
        parser.AddParsedSubObject(numberCharsControl)
        Dim literal870 As LiteralControl = __BuildControl__control870()
        parser.AddParsedSubObject(literal870)
        Dim includeHigherAlphaRatioControl As CheckBox = __BuildControlIncludeHigherAlphaRatio()
        parser.AddParsedSubObject(includeHigherAlphaRatioControl)
        Dim literal871 As LiteralControl = __BuildControl__control871()
        parser.AddParsedSubObject(literal871)
        Dim includeAmbiguousCharsControl As CheckBox = __BuildControlIncludeAmbiguousChars()
        parser.AddParsedSubObject(includeAmbiguousCharsControl)
        Dim literal872 As LiteralControl = __BuildControl__control872()
        parser.AddParsedSubObject(literal872)
        Dim includeSpecialCharsControl As CheckBox = __BuildControlIncludeSpecialChars()
        parser.AddParsedSubObject(includeSpecialCharsControl)
        Dim literal873 As LiteralControl = __BuildControl__control873()
        parser.AddParsedSubObject(literal873)
        ' The special-character and bracket sets are editable TextBoxes, each placed right after
        ' the checkbox that enables it.
        Dim specialCharsControl As TextBox = __BuildControlSpecialChars()
        parser.AddParsedSubObject(specialCharsControl)
        Dim literal874 As LiteralControl = __BuildControl__control874()
        parser.AddParsedSubObject(literal874)
        Dim includeBracketsControl As CheckBox = __BuildControlIncludeBrackets()
        parser.AddParsedSubObject(includeBracketsControl)
        Dim literal875 As LiteralControl = __BuildControl__control875()
        parser.AddParsedSubObject(literal875)
        Dim bracketCharsControl As TextBox = __BuildControlBracketChars()
        parser.AddParsedSubObject(bracketCharsControl)
        Dim literal876 As LiteralControl = __BuildControl__control876()
        parser.AddParsedSubObject(literal876)
        ' Word-phrase settings follow: number of words, maximum word length, prefix/append words,
        ' separator and excluded characters, then the pattern checkbox and the pattern text.
        Dim pgNumberOfWordsControl As TextBox = __BuildControlPG_NumberOfWords()
        parser.AddParsedSubObject(pgNumberOfWordsControl)
        Dim literal877 As LiteralControl = __BuildControl__control877()
        parser.AddParsedSubObject(literal877)
        Dim pgMaximumWordLengthControl As TextBox = __BuildControlPG_MaximumWordLength()
        parser.AddParsedSubObject(pgMaximumWordLengthControl)
        Dim literal878 As LiteralControl = __BuildControl__control878()
        parser.AddParsedSubObject(literal878)
        Dim pgPrefixAppendWordsControl As TextBox = __BuildControlPG_PrefixAppendWords()
        parser.AddParsedSubObject(pgPrefixAppendWordsControl)
        Dim literal879 As LiteralControl = __BuildControl__control879()
        parser.AddParsedSubObject(literal879)
        Dim pgSeparateWordsWithControl As TextBox = __BuildControlPG_SeparateWordsWith()
        parser.AddParsedSubObject(pgSeparateWordsWithControl)
        Dim literal880 As LiteralControl = __BuildControl__control880()
        parser.AddParsedSubObject(literal880)
        Dim pgExcludeCharsControl As TextBox = __BuildControlPG_ExcludeChars()
        parser.AddParsedSubObject(pgExcludeCharsControl)
        Dim literal881 As LiteralControl = __BuildControl__control881()
        parser.AddParsedSubObject(literal881)
        Dim pgGeneratePatternControl As CheckBox = __BuildControlPG_GeneratePattern()
        parser.AddParsedSubObject(pgGeneratePatternControl)
        Dim literal882 As LiteralControl = __BuildControl__control882()
        parser.AddParsedSubObject(literal882)
        Dim pgPatternControl As TextBox = __BuildControlPG_Pattern()
        parser.AddParsedSubObject(pgPatternControl)
        Dim literal883 As LiteralControl = __BuildControl__control883()
        parser.AddParsedSubObject(literal883)
        ' These TextBoxes hold bad-password data and the visible flags for password, user name and
        ' strength. They are stored as text, not as booleans.
        Dim badPasswordsControl As TextBox = __BuildControlBadPasswords()
        parser.AddParsedSubObject(badPasswordsControl)
        Dim literal884 As LiteralControl = __BuildControl__control884()
        parser.AddParsedSubObject(literal884)
        Dim badPasswordFoundControl As TextBox = __BuildControlBadPasswordFound()
        parser.AddParsedSubObject(badPasswordFoundControl)
        Dim literal885 As LiteralControl = __BuildControl__control885()
        parser.AddParsedSubObject(literal885)
        Dim passwordVisibleControl As TextBox = __BuildControlPasswordVisible()
        parser.AddParsedSubObject(passwordVisibleControl)
        Dim literal886 As LiteralControl = __BuildControl__control886()
        parser.AddParsedSubObject(literal886)
        Dim userNameVisibleControl As TextBox = __BuildControlUserNameVisible()
        parser.AddParsedSubObject(userNameVisibleControl)
        Dim literal887 As LiteralControl = __BuildControl__control887()
        parser.AddParsedSubObject(literal887)
        Dim passwordStrengthVisibleControl As TextBox = __BuildControlPasswordStrengthVisible()
        parser.AddParsedSubObject(passwordStrengthVisibleControl)
        Dim literal888 As LiteralControl = __BuildControl__control888()
        parser.AddParsedSubObject(literal888)
        ' There is one visibility CheckBox for each of the ten generic fields, numbered 1 to 10 in
        ' order. The field-type and generator-ID TextBoxes below repeat the same 1-to-10 order, so
        ' a given field number keeps the same relative position in each group.
        Dim genericField1VisibleControl As CheckBox = __BuildControlGenericField1_Visible()
        parser.AddParsedSubObject(genericField1VisibleControl)
        Dim literal889 As LiteralControl = __BuildControl__control889()
        parser.AddParsedSubObject(literal889)
        Dim genericField2VisibleControl As CheckBox = __BuildControlGenericField2_Visible()
        parser.AddParsedSubObject(genericField2VisibleControl)
        Dim literal890 As LiteralControl = __BuildControl__control890()
        parser.AddParsedSubObject(literal890)
        Dim genericField3VisibleControl As CheckBox = __BuildControlGenericField3_Visible()
        parser.AddParsedSubObject(genericField3VisibleControl)
        Dim literal891 As LiteralControl = __BuildControl__control891()
        parser.AddParsedSubObject(literal891)
        Dim genericField4VisibleControl As CheckBox = __BuildControlGenericField4_Visible()
        parser.AddParsedSubObject(genericField4VisibleControl)
        Dim literal892 As LiteralControl = __BuildControl__control892()
        parser.AddParsedSubObject(literal892)
        Dim genericField5VisibleControl As CheckBox = __BuildControlGenericField5_Visible()
        parser.AddParsedSubObject(genericField5VisibleControl)
        Dim literal893 As LiteralControl = __BuildControl__control893()
        parser.AddParsedSubObject(literal893)
        Dim genericField6VisibleControl As CheckBox = __BuildControlGenericField6_Visible()
        parser.AddParsedSubObject(genericField6VisibleControl)
        Dim literal894 As LiteralControl = __BuildControl__control894()
        parser.AddParsedSubObject(literal894)
        Dim genericField7VisibleControl As CheckBox = __BuildControlGenericField7_Visible()
        parser.AddParsedSubObject(genericField7VisibleControl)
        Dim literal895 As LiteralControl = __BuildControl__control895()
        parser.AddParsedSubObject(literal895)
        Dim genericField8VisibleControl As CheckBox = __BuildControlGenericField8_Visible()
        parser.AddParsedSubObject(genericField8VisibleControl)
        Dim literal896 As LiteralControl = __BuildControl__control896()
        parser.AddParsedSubObject(literal896)
        Dim genericField9VisibleControl As CheckBox = __BuildControlGenericField9_Visible()
        parser.AddParsedSubObject(genericField9VisibleControl)
        Dim literal897 As LiteralControl = __BuildControl__control897()
        parser.AddParsedSubObject(literal897)
        Dim genericField10VisibleControl As CheckBox = __BuildControlGenericField10_Visible()
        parser.AddParsedSubObject(genericField10VisibleControl)
        Dim literal898 As LiteralControl = __BuildControl__control898()
        parser.AddParsedSubObject(literal898)
        ' Ten field-type TextBoxes follow, one per generic field, in the same sequence as the
        ' visibility checkboxes above.
        Dim genericField1FieldTypeControl As TextBox = __BuildControlGenericField1FieldType()
        parser.AddParsedSubObject(genericField1FieldTypeControl)
        Dim literal899 As LiteralControl = __BuildControl__control899()
        parser.AddParsedSubObject(literal899)
        Dim genericField2FieldTypeControl As TextBox = __BuildControlGenericField2FieldType()
        parser.AddParsedSubObject(genericField2FieldTypeControl)
        Dim literal900 As LiteralControl = __BuildControl__control900()
        parser.AddParsedSubObject(literal900)
        Dim genericField3FieldTypeControl As TextBox = __BuildControlGenericField3FieldType()
        parser.AddParsedSubObject(genericField3FieldTypeControl)
        Dim literal901 As LiteralControl = __BuildControl__control901()
        parser.AddParsedSubObject(literal901)
        Dim genericField4FieldTypeControl As TextBox = __BuildControlGenericField4FieldType()
        parser.AddParsedSubObject(genericField4FieldTypeControl)
        Dim literal902 As LiteralControl = __BuildControl__control902()
        parser.AddParsedSubObject(literal902)
        Dim genericField5FieldTypeControl As TextBox = __BuildControlGenericField5FieldType()
        parser.AddParsedSubObject(genericField5FieldTypeControl)
        Dim literal903 As LiteralControl = __BuildControl__control903()
        parser.AddParsedSubObject(literal903)
        Dim genericField6FieldTypeControl As TextBox = __BuildControlGenericField6FieldType()
        parser.AddParsedSubObject(genericField6FieldTypeControl)
        Dim literal904 As LiteralControl = __BuildControl__control904()
        parser.AddParsedSubObject(literal904)
        Dim genericField7FieldTypeControl As TextBox = __BuildControlGenericField7FieldType()
        parser.AddParsedSubObject(genericField7FieldTypeControl)
        Dim literal905 As LiteralControl = __BuildControl__control905()
        parser.AddParsedSubObject(literal905)
        Dim genericField8FieldTypeControl As TextBox = __BuildControlGenericField8FieldType()
        parser.AddParsedSubObject(genericField8FieldTypeControl)
        Dim literal906 As LiteralControl = __BuildControl__control906()
        parser.AddParsedSubObject(literal906)
        Dim genericField9FieldTypeControl As TextBox = __BuildControlGenericField9FieldType()
        parser.AddParsedSubObject(genericField9FieldTypeControl)
        Dim literal907 As LiteralControl = __BuildControl__control907()
        parser.AddParsedSubObject(literal907)
        Dim genericField10FieldTypeControl As TextBox = __BuildControlGenericField10FieldType()
        parser.AddParsedSubObject(genericField10FieldTypeControl)
        Dim literal908 As LiteralControl = __BuildControl__control908()
        parser.AddParsedSubObject(literal908)
        ' Ten generator-ID TextBoxes follow, one per generic field, built by the
        ' PasswordGeneratorID builders.
        Dim genericField1GeneratorControl As TextBox = __BuildControlGenericField1PasswordGeneratorID()
        parser.AddParsedSubObject(genericField1GeneratorControl)
        Dim literal909 As LiteralControl = __BuildControl__control909()
        parser.AddParsedSubObject(literal909)
        Dim genericField2GeneratorControl As TextBox = __BuildControlGenericField2PasswordGeneratorID()
        parser.AddParsedSubObject(genericField2GeneratorControl)
        Dim literal910 As LiteralControl = __BuildControl__control910()
        parser.AddParsedSubObject(literal910)
        Dim genericField3GeneratorControl As TextBox = __BuildControlGenericField3PasswordGeneratorID()
        parser.AddParsedSubObject(genericField3GeneratorControl)
        Dim literal911 As LiteralControl = __BuildControl__control911()
        parser.AddParsedSubObject(literal911)
        Dim genericField4GeneratorControl As TextBox = __BuildControlGenericField4PasswordGeneratorID()
        parser.AddParsedSubObject(genericField4GeneratorControl)
        Dim literal912 As LiteralControl = __BuildControl__control912()
        parser.AddParsedSubObject(literal912)
        Dim genericField5GeneratorControl As TextBox = __BuildControlGenericField5PasswordGeneratorID()
        parser.AddParsedSubObject(genericField5GeneratorControl)
        Dim literal913 As LiteralControl = __BuildControl__control913()
        parser.AddParsedSubObject(literal913)
        Dim genericField6GeneratorControl As TextBox = __BuildControlGenericField6PasswordGeneratorID()
        parser.AddParsedSubObject(genericField6GeneratorControl)
        Dim literal914 As LiteralControl = __BuildControl__control914()
        parser.AddParsedSubObject(literal914)
        Dim genericField7GeneratorControl As TextBox = __BuildControlGenericField7PasswordGeneratorID()
        parser.AddParsedSubObject(genericField7GeneratorControl)
        Dim literal915 As LiteralControl = __BuildControl__control915()
        parser.AddParsedSubObject(literal915)
        Dim genericField8GeneratorControl As TextBox = __BuildControlGenericField8PasswordGeneratorID()
        parser.AddParsedSubObject(genericField8GeneratorControl)
        Dim literal916 As LiteralControl = __BuildControl__control916()
        parser.AddParsedSubObject(literal916)
        Dim genericField9GeneratorControl As TextBox = __BuildControlGenericField9PasswordGeneratorID()
        parser.AddParsedSubObject(genericField9GeneratorControl)
        Dim literal917 As LiteralControl = __BuildControl__control917()
        parser.AddParsedSubObject(literal917)
        Dim genericField10GeneratorControl As TextBox = __BuildControlGenericField10PasswordGeneratorID()
        parser.AddParsedSubObject(genericField10GeneratorControl)
        Dim literal918 As LiteralControl = __BuildControl__control918()
        parser.AddParsedSubObject(literal918)
        ' These two TextBoxes carry the privileged account ID and the user's permission state for
        ' that account's credential.
        Dim privilegedAccountIdControl As TextBox = __BuildControlPrivilegedAccountID()
        parser.AddParsedSubObject(privilegedAccountIdControl)
        Dim literal919 As LiteralControl = __BuildControl__control919()
        parser.AddParsedSubObject(literal919)
        Dim userHasPermissionsControl As TextBox = __BuildControlUserHasPermissionsToPrivilegedAccountCredential()
        parser.AddParsedSubObject(userHasPermissionsControl)
        Dim literal920 As LiteralControl = __BuildControl__control920()
        parser.AddParsedSubObject(literal920)
        ' This HtmlInputHidden is built as a server control, so its value is posted back and can
        ' be read on the server.
        Dim bottomPositionDivxControl As HtmlInputHidden = __BuildControlbottomPositionDivx()
        parser.AddParsedSubObject(bottomPositionDivxControl)
        Dim literal921 As LiteralControl = __BuildControl__control921()
        parser.AddParsedSubObject(literal921)
        ' This TextBox is appended like any other field, immediately ahead of the validators.
        Dim ie11PasswordFieldFixControl As TextBox = __BuildControlIE11PasswordFieldFix()
        parser.AddParsedSubObject(ie11PasswordFieldFixControl)
        Dim literal922 As LiteralControl = __BuildControl__control922()
        parser.AddParsedSubObject(literal922)
        ' The required-field validators start here: title, user name and description, then one per
        ' generic field from 1 to 10. Each is built in its own method, and its target control and
        ' message are set there.
        Dim titleValidatorControl As RequiredFieldValidator = __BuildControlTitle_RequiredFieldValidator()
        parser.AddParsedSubObject(titleValidatorControl)
        Dim literal923 As LiteralControl = __BuildControl__control923()
        parser.AddParsedSubObject(literal923)
        Dim userNameValidatorControl As RequiredFieldValidator = __BuildControlUserName_RequiredFieldValidator()
        parser.AddParsedSubObject(userNameValidatorControl)
        Dim literal924 As LiteralControl = __BuildControl__control924()
        parser.AddParsedSubObject(literal924)
        Dim descriptionValidatorControl As RequiredFieldValidator = __BuildControlDescription_RequiredFieldValidator()
        parser.AddParsedSubObject(descriptionValidatorControl)
        Dim literal925 As LiteralControl = __BuildControl__control925()
        parser.AddParsedSubObject(literal925)
        Dim genericField1ValidatorControl As RequiredFieldValidator = __BuildControlGenericField1_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField1ValidatorControl)
        Dim literal926 As LiteralControl = __BuildControl__control926()
        parser.AddParsedSubObject(literal926)
        Dim genericField2ValidatorControl As RequiredFieldValidator = __BuildControlGenericField2_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField2ValidatorControl)
        Dim literal927 As LiteralControl = __BuildControl__control927()
        parser.AddParsedSubObject(literal927)
        Dim genericField3ValidatorControl As RequiredFieldValidator = __BuildControlGenericField3_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField3ValidatorControl)
        Dim literal928 As LiteralControl = __BuildControl__control928()
        parser.AddParsedSubObject(literal928)
        Dim genericField4ValidatorControl As RequiredFieldValidator = __BuildControlGenericField4_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField4ValidatorControl)
        Dim literal929 As LiteralControl = __BuildControl__control929()
        parser.AddParsedSubObject(literal929)
        Dim genericField5ValidatorControl As RequiredFieldValidator = __BuildControlGenericField5_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField5ValidatorControl)
        Dim literal930 As LiteralControl = __BuildControl__control930()
        parser.AddParsedSubObject(literal930)
        Dim genericField6ValidatorControl As RequiredFieldValidator = __BuildControlGenericField6_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField6ValidatorControl)
        Dim literal931 As LiteralControl = __BuildControl__control931()
        parser.AddParsedSubObject(literal931)
        Dim genericField7ValidatorControl As RequiredFieldValidator = __BuildControlGenericField7_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField7ValidatorControl)
        Dim literal932 As LiteralControl = __BuildControl__control932()
        parser.AddParsedSubObject(literal932)
        Dim genericField8ValidatorControl As RequiredFieldValidator = __BuildControlGenericField8_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField8ValidatorControl)
        Dim literal933 As LiteralControl = __BuildControl__control933()
        parser.AddParsedSubObject(literal933)
        Dim genericField9ValidatorControl As RequiredFieldValidator = __BuildControlGenericField9_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField9ValidatorControl)
        Dim literal934 As LiteralControl = __BuildControl__control934()
        parser.AddParsedSubObject(literal934)
        Dim genericField10ValidatorControl As RequiredFieldValidator = __BuildControlGenericField10_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField10ValidatorControl)
        Dim literal935 As LiteralControl = __BuildControl__control935()
        parser.AddParsedSubObject(literal935)
        ' Despite its name, this builder returns a CustomValidator. Account-type validation
        ' therefore runs through that validator's own logic, not a plain empty-value check.
        Dim accountTypeValidatorControl As CustomValidator = __BuildControlAccountType_RequiredFieldValidator()
        parser.AddParsedSubObject(accountTypeValidatorControl)
        Dim literal936 As LiteralControl = __BuildControl__control936()
        parser.AddParsedSubObject(literal936)
        ' Further required-field validators cover URL, password, confirm password, expiry date and
        ' notes.
        Dim urlValidatorControl As RequiredFieldValidator = __BuildControlURL_RequiredFieldValidator()
        parser.AddParsedSubObject(urlValidatorControl)
        Dim literal937 As LiteralControl = __BuildControl__control937()
        parser.AddParsedSubObject(literal937)
        Dim passwordValidatorControl As RequiredFieldValidator = __BuildControlPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(passwordValidatorControl)
        Dim literal938 As LiteralControl = __BuildControl__control938()
        parser.AddParsedSubObject(literal938)
        Dim confirmPasswordValidatorControl As RequiredFieldValidator = __BuildControlConfirmPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(confirmPasswordValidatorControl)
        Dim literal939 As LiteralControl = __BuildControl__control939()
        parser.AddParsedSubObject(literal939)
        Dim expiryDateValidatorControl As RequiredFieldValidator = __BuildControlExpiryDate_RequiredFieldValidator()
        parser.AddParsedSubObject(expiryDateValidatorControl)
        Dim literal940 As LiteralControl = __BuildControl__control940()
        parser.AddParsedSubObject(literal940)
        Dim notesValidatorControl As RequiredFieldValidator = __BuildControlNotes_RequiredFieldValidator()
        parser.AddParsedSubObject(notesValidatorControl)
        Dim literal941 As LiteralControl = __BuildControl__control941()
        parser.AddParsedSubObject(literal941)
        ' After the required-field checks come a CompareValidator and a
        ' RegularExpressionValidator. Their targets and expression are set inside their builders.
        Dim compareValidatorControl As CompareValidator = __BuildControlCompareValidator1()
        parser.AddParsedSubObject(compareValidatorControl)
        Dim literal942 As LiteralControl = __BuildControl__control942()
        parser.AddParsedSubObject(literal942)
        Dim regexValidatorControl As RegularExpressionValidator = __BuildControlRegularExpressionValidator1()
        parser.AddParsedSubObject(regexValidatorControl)
        Dim literal943 As LiteralControl = __BuildControl__control943()
        parser.AddParsedSubObject(literal943)
        ' The ValidationSummary is appended after all the validators it collects messages from.
        Dim validationSummaryControl As ValidationSummary = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(validationSummaryControl)
        Dim literal944 As LiteralControl = __BuildControl__control944()
        parser.AddParsedSubObject(literal944)
        ' These two hidden inputs are server controls, so their values survive the postback for
        ' server-side code to read.
        Dim hiddenPasswordFieldControl As HtmlInputHidden = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenPasswordFieldControl)
        Dim literal945 As LiteralControl = __BuildControl__control945()
        parser.AddParsedSubObject(literal945)
        Dim hidingClassControl As HtmlInputHidden = __BuildControlhidingClass()
        parser.AddParsedSubObject(hidingClassControl)
        Dim literal946 As LiteralControl = __BuildControl__control946()
        parser.AddParsedSubObject(literal946)
        ' The action controls come last: the audit link, Save, Save-and-Add and the timer-start
        ' button. Their click handlers are wired inside their own builders.
        Dim addAuditLinkControl As LinkButton = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(addAuditLinkControl)
        Dim literal947 As LiteralControl = __BuildControl__control947()
        parser.AddParsedSubObject(literal947)
        Dim saveButtonControl As Button = __BuildControlSaveButton2()
        parser.AddParsedSubObject(saveButtonControl)
        Dim literal948 As LiteralControl = __BuildControl__control948()
        parser.AddParsedSubObject(literal948)
        Dim saveAddButtonControl As Button = __BuildControlSaveAddButton2()
        parser.AddParsedSubObject(saveAddButtonControl)
        Dim literal949 As LiteralControl = __BuildControl__control949()
        parser.AddParsedSubObject(literal949)
        Dim startTimerButtonControl As Button = __BuildControlStartTimerButton()
        parser.AddParsedSubObject(startTimerButtonControl)
        Dim literal950 As LiteralControl = __BuildControl__control950()
        parser.AddParsedSubObject(literal950)

        ' Every builder ends by passing a five-slot array to __PageInspector_SetTraceData. New
        ' Object(4) makes slots 0 to 4 in Visual Basic. Slot 0 holds the built control, slot 1
        ' holds Nothing, slots 2 and 3 hold integers and slot 4 holds a Boolean. Element builders
        ' such as this one pass False in slot 4, while the literal builders below pass True.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = outerDiv
        traceData(1) = Nothing
        traceData(2) = 63206
        traceData(3) = 119008
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        ' The filled div is returned to __BuildControlform1, which appends it to the form.
        Return outerDiv
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows the outer container inside the form. It holds
    ''' four spaces, a CRLF and four more spaces, and keeps the rendered markup indented.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control951() As LiteralControl
        Dim literal As New LiteralControl("    " & vbCrLf & "    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 182214
        traceData(3) = 10
        ' As with other literals, slot 4 is True here, while element controls pass False.
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the server form and assigns it to the page's form1 field. The children go in fixed
    ''' order: script manager, timer, AJAX manager, outer container. The RadScriptManager is
    ''' appended before the timer and the AJAX manager that come after it in the form, and the outer
    ''' container goes in last, just before the closing whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim formControl As New HtmlForm()
        form1 = formControl
        ' A fixed ID keeps the form's client-side identifier stable between requests.
        formControl.ID = "form1"
        Dim literal11 As LiteralControl = __BuildControl__control11()
        Dim parser As IParserAccessor = CType(formControl, IParserAccessor)
        parser.AddParsedSubObject(literal11)
        Dim scriptManagerControl As RadScriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManagerControl)
        Dim literal12 As LiteralControl = __BuildControl__control12()
        parser.AddParsedSubObject(literal12)
        ' The fully qualified System.Web.UI.Timer is named so it cannot be confused with another
        ' Timer type visible through the imports.
        Dim timerControl As System.Web.UI.Timer = __BuildControlTimer1()
        parser.AddParsedSubObject(timerControl)
        Dim literal13 As LiteralControl = __BuildControl__control13()
        parser.AddParsedSubObject(literal13)
        Dim ajaxManagerControl As RadAjaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManagerControl)
        Dim literal200 As LiteralControl = __BuildControl__control200()
        parser.AddParsedSubObject(literal200)
        ' The call to __BuildControlouterPageContainer happens here, so the whole field tree is
        ' built while the form is assembled.
        Dim outerContainerControl As HtmlGenericControl = __BuildControlouterPageContainer()
        parser.AddParsedSubObject(outerContainerControl)
        Dim literal951 As LiteralControl = __BuildControl__control951()
        parser.AddParsedSubObject(literal951)

        Dim traceData As Object() = New Object(4) {}
        traceData(0) = formControl
        traceData(1) = Nothing
        traceData(2) = 44644
        traceData(3) = 137587
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return formControl
    End Function

    ''' <summary>
    ''' Builds the literal that closes the body and html elements. It is appended as the page's last
    ''' child, so any control added after it would render outside the closing html tag.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control952() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 182231
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the whole page tree on the page instance it is given. The page's direct children are,
    ''' in order: leading markup, head, more markup, the form and the closing markup. Because they
    ''' are appended in this order, the head always renders before the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal pageControl As passwords_shared_addpassword_aspx)
        ' View state is set to always be encrypted before any child is created, so the page's view
        ' state field is always written encrypted, whatever individual controls request.
        pageControl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        ' InitializeCulture runs before any control is built, so culture and UI culture are
        ' already set while the control builders run.
        InitializeCulture()
        Dim literal2 As LiteralControl = __BuildControl__control2()
        Dim parser As IParserAccessor = CType(pageControl, IParserAccessor)
        parser.AddParsedSubObject(literal2)
        ' The head is built by its own method, and it is placed between two literal runs of
        ' markup.
        Dim headControl As HtmlHead = __BuildControlHead1()
        parser.AddParsedSubObject(headControl)
        Dim literal10 As LiteralControl = __BuildControl__control10()
        parser.AddParsedSubObject(literal10)
        ' The form builder recursively builds every field, validator and button on the page, so
        ' nearly all of the tree's construction happens inside this one call.
        Dim formControl As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        Dim literal952 As LiteralControl = __BuildControl__control952()
        parser.AddParsedSubObject(literal952)
    End Sub

    ''' <summary>
    ''' This is the page's entry point for building its control tree. The base call comes first,
    ''' then the string resource is registered, then the tree is built, then file dependencies are
    ''' added. Request validation is switched off at the end.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The string resource is registered before __BuildControlTree runs, so it is already in
        ' place for any control built during tree construction.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' The page passes itself as the root, so every control appended in the builders becomes
        ' part of this page's Controls collection.
        Me.__BuildControlTree(Me)
        ' Registering the file dependencies means that a change to any listed file invalidates the
        ' compiled page, which then has to be rebuilt.
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' With ValidateRequestMode.Disabled, ASP.NET's built-in request validation does not
        ' inspect this page's posted values. Handlers therefore receive the raw text typed into
        ' fields such as the special-character, bracket and password boxes, and any checks on that
        ' text are left to the page's own code.
        Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    ''' <summary>
    ''' Returns a fixed number that ASP.NET uses to identify this page type when handling view
    ''' state. Changing it would make view state posted by pages rendered before the change fail to
    ''' match.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1575614378
    End Function

    ''' <summary>
    ''' This override only forwards the request to the base Page implementation, which runs the
    ''' normal page lifecycle, starting with FrameworkInitialize above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
