Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the page's server form. The method creates an HtmlForm, stores it in form1, and then
    ''' builds each child and appends it to the form, alternating literals with server controls. The
    ''' children come in runs: the script manager, a timer and the Ajax manager; MainPanel;
    ''' notification and permission elements; save and cancel commands; PG_ and character option
    ''' inputs; Original-prefixed inputs; per-field visibility, field type and generator ID inputs
    ''' for ten generic fields; ID text boxes; validators with a summary; hidden inputs and trailing
    ''' buttons. __BuildControlTree calls it once and appends the form it returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        ' Assigned to form1 before any child is built, so the field refers to this instance
        ' throughout, and the rendered form's id comes from the ID set next.
        Dim formCtrl As New System.Web.UI.HtmlControls.HtmlForm()
        form1 = formCtrl
        formCtrl.ID = "form1"
        ' The first literal is built before the long list of declarations and is appended first,
        ' ahead of the script manager.
        Dim literal11 As System.Web.UI.LiteralControl = __BuildControl__control11()
        ' These locals only carry each built control from its builder call to AddParsedSubObject.
        ' Their declaration order does not match the order of use and has no effect at run time,
        ' so the render order is set only by the sequence of calls after the declarations.
        Dim resetNotificationCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim originalGenericField10Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal923 As System.Web.UI.LiteralControl
        Dim bottomPositionDivxCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim literal924 As System.Web.UI.LiteralControl
        Dim badPasswordsCtrl As System.Web.UI.WebControls.TextBox
        Dim literal925 As System.Web.UI.LiteralControl
        Dim badPasswordFoundCtrl As System.Web.UI.WebControls.TextBox
        Dim literal926 As System.Web.UI.LiteralControl
        Dim linkIDCtrl As System.Web.UI.WebControls.TextBox
        ' A Dim with two names and one As clause gives both variables the LiteralControl type, as
        ' in the other paired declarations in this list.
        Dim literal927, literal874 As System.Web.UI.LiteralControl
        Dim passwordVisibleCtrl As System.Web.UI.WebControls.TextBox
        Dim literal928 As System.Web.UI.LiteralControl
        Dim userNameVisibleCtrl As System.Web.UI.WebControls.TextBox
        Dim literal929 As System.Web.UI.LiteralControl
        Dim passwordStrengthVisibleCtrl As System.Web.UI.WebControls.TextBox
        Dim literal930 As System.Web.UI.LiteralControl
        Dim genericField1VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal931 As System.Web.UI.LiteralControl
        Dim genericField2VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal932 As System.Web.UI.LiteralControl
        Dim viewPermissionsDivCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim genericField3VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal933 As System.Web.UI.LiteralControl
        Dim genericField4VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal934 As System.Web.UI.LiteralControl
        Dim genericField5VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal935 As System.Web.UI.LiteralControl
        Dim genericField6VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal936 As System.Web.UI.LiteralControl
        Dim genericField7VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal937, literal877 As System.Web.UI.LiteralControl
        Dim genericField8VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal938 As System.Web.UI.LiteralControl
        Dim genericField9VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal939 As System.Web.UI.LiteralControl
        Dim genericField10VisibleCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal940 As System.Web.UI.LiteralControl
        Dim genericField1FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal941 As System.Web.UI.LiteralControl
        Dim genericField2FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal942 As System.Web.UI.LiteralControl
        ' The command controls differ in type: SaveProgressImage is an Image; SaveButton,
        ' CancelButton and AddAuditLink are LinkButtons, which render as links that post back
        ' through script; SaveButton2 and StartTimerButton are Buttons, which render as submit
        ' inputs.
        Dim saveProgressImageCtrl As System.Web.UI.WebControls.Image
        Dim genericField3FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal943 As System.Web.UI.LiteralControl
        Dim genericField4FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal944 As System.Web.UI.LiteralControl
        Dim genericField5FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal945 As System.Web.UI.LiteralControl
        Dim genericField6FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal946 As System.Web.UI.LiteralControl
        Dim genericField7FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal947, literal878 As System.Web.UI.LiteralControl
        Dim genericField8FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal948 As System.Web.UI.LiteralControl
        Dim genericField9FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal949 As System.Web.UI.LiteralControl
        Dim genericField10FieldTypeCtrl As System.Web.UI.WebControls.TextBox
        Dim literal950 As System.Web.UI.LiteralControl
        Dim genericField1PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal951 As System.Web.UI.LiteralControl
        Dim genericField2PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal952 As System.Web.UI.LiteralControl
        Dim saveButtonCtrl As System.Web.UI.WebControls.LinkButton
        Dim genericField3PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal953 As System.Web.UI.LiteralControl
        Dim genericField4PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal954 As System.Web.UI.LiteralControl
        Dim genericField5PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal955 As System.Web.UI.LiteralControl
        Dim genericField6PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal956 As System.Web.UI.LiteralControl
        Dim genericField7PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal957, literal880 As System.Web.UI.LiteralControl
        Dim genericField8PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal958 As System.Web.UI.LiteralControl
        Dim genericField9PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal959 As System.Web.UI.LiteralControl
        Dim genericField10PasswordGeneratorIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal960 As System.Web.UI.LiteralControl
        Dim originalWebUserIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal961 As System.Web.UI.LiteralControl
        Dim originalWebPasswordIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal962 As System.Web.UI.LiteralControl
        Dim cancelButtonCtrl As System.Web.UI.WebControls.LinkButton
        Dim privilegedAccountIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal963 As System.Web.UI.LiteralControl
        Dim userHasPermissionsCtrl As System.Web.UI.WebControls.TextBox
        Dim literal964 As System.Web.UI.LiteralControl
        Dim permalinkCtrl As System.Web.UI.WebControls.TextBox
        Dim literal965 As System.Web.UI.LiteralControl
        Dim ie11PasswordFieldFixCtrl As System.Web.UI.WebControls.TextBox
        Dim literal966 As System.Web.UI.LiteralControl
        ' Every validator declared here is a RequiredFieldValidator except three: the AccountType
        ' one, which is a CustomValidator despite its builder's name, the CompareValidator and the
        ' RegularExpressionValidator.
        Dim titleValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal967, literal882 As System.Web.UI.LiteralControl
        Dim userNameValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal968 As System.Web.UI.LiteralControl
        Dim descriptionValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal969 As System.Web.UI.LiteralControl
        Dim genericField1ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal970 As System.Web.UI.LiteralControl
        Dim genericField2ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal971 As System.Web.UI.LiteralControl
        Dim genericField3ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal972 As System.Web.UI.LiteralControl
        Dim radScriptManagerCtrl As Telerik.Web.UI.RadScriptManager
        Dim pgIncludeAlphaSpecialCtrl As System.Web.UI.WebControls.CheckBox
        Dim genericField4ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal973 As System.Web.UI.LiteralControl
        Dim genericField5ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal974 As System.Web.UI.LiteralControl
        Dim genericField6ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal975 As System.Web.UI.LiteralControl
        Dim genericField7ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal976 As System.Web.UI.LiteralControl
        Dim genericField8ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal977, literal883 As System.Web.UI.LiteralControl
        Dim genericField9ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal978 As System.Web.UI.LiteralControl
        Dim genericField10ValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal979 As System.Web.UI.LiteralControl
        Dim accountTypeValidatorCtrl As System.Web.UI.WebControls.CustomValidator
        Dim literal980 As System.Web.UI.LiteralControl
        Dim urlValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal981 As System.Web.UI.LiteralControl
        Dim passwordValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal982 As System.Web.UI.LiteralControl
        Dim pgIncludeWordPhrasesCtrl As System.Web.UI.WebControls.CheckBox
        Dim confirmPasswordValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal983 As System.Web.UI.LiteralControl
        Dim expiryDateValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal984 As System.Web.UI.LiteralControl
        Dim notesValidatorCtrl As System.Web.UI.WebControls.RequiredFieldValidator
        Dim literal985 As System.Web.UI.LiteralControl
        Dim compareValidatorCtrl As System.Web.UI.WebControls.CompareValidator
        Dim literal986 As System.Web.UI.LiteralControl
        Dim regularExpressionValidatorCtrl As System.Web.UI.WebControls.RegularExpressionValidator
        Dim literal987, literal884 As System.Web.UI.LiteralControl
        Dim validationSummaryCtrl As System.Web.UI.WebControls.ValidationSummary
        Dim literal988 As System.Web.UI.LiteralControl
        Dim hiddenPasswordFieldCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim literal989 As System.Web.UI.LiteralControl
        Dim hidingClassCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim literal990 As System.Web.UI.LiteralControl
        Dim saveButton2Ctrl As System.Web.UI.WebControls.Button
        Dim literal991 As System.Web.UI.LiteralControl
        Dim addAuditLinkCtrl As System.Web.UI.WebControls.LinkButton
        Dim literal992 As System.Web.UI.LiteralControl
        Dim minLengthCtrl As System.Web.UI.WebControls.TextBox
        Dim startTimerButtonCtrl As System.Web.UI.WebControls.Button
        Dim literal993, literal885 As System.Web.UI.LiteralControl
        Dim maxLengthCtrl As System.Web.UI.WebControls.TextBox
        Dim literal886 As System.Web.UI.LiteralControl
        Dim lowerCaseCharsCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal887, literal12 As System.Web.UI.LiteralControl
        Dim upperCaseCharsCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal888 As System.Web.UI.LiteralControl
        Dim numberCharsCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal889 As System.Web.UI.LiteralControl
        Dim includeHigherAlphaRatioCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal890 As System.Web.UI.LiteralControl
        Dim includeAmbiguousCharsCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal891 As System.Web.UI.LiteralControl
        Dim includeSpecialCharsCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal892 As System.Web.UI.LiteralControl
        ' Timer1 is the ASP.NET AJAX Timer, which needs a script manager to appear earlier in the
        ' page's control tree.
        Dim timer1Ctrl As System.Web.UI.Timer
        Dim specialCharsCtrl As System.Web.UI.WebControls.TextBox
        Dim literal893 As System.Web.UI.LiteralControl
        Dim includeBracketsCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal894 As System.Web.UI.LiteralControl
        Dim bracketCharsCtrl As System.Web.UI.WebControls.TextBox
        Dim literal895 As System.Web.UI.LiteralControl
        Dim pgNumberOfWordsCtrl As System.Web.UI.WebControls.TextBox
        Dim literal896 As System.Web.UI.LiteralControl
        Dim pgMaximumWordLengthCtrl As System.Web.UI.WebControls.TextBox
        Dim literal897, literal13 As System.Web.UI.LiteralControl
        Dim pgPrefixAppendWordsCtrl As System.Web.UI.WebControls.TextBox
        Dim literal898 As System.Web.UI.LiteralControl
        Dim pgSeparateWordsWithCtrl As System.Web.UI.WebControls.TextBox
        Dim literal899 As System.Web.UI.LiteralControl
        Dim pgExcludeCharsCtrl As System.Web.UI.WebControls.TextBox
        Dim literal900 As System.Web.UI.LiteralControl
        Dim pgGeneratePatternCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal901 As System.Web.UI.LiteralControl
        Dim pgPatternCtrl As System.Web.UI.WebControls.TextBox
        Dim literal902 As System.Web.UI.LiteralControl
        Dim radAjaxManagerCtrl As Telerik.Web.UI.RadAjaxManager
        Dim resetTaskCountCtrl As System.Web.UI.WebControls.TextBox
        Dim literal903 As System.Web.UI.LiteralControl
        Dim originalTitleCtrl As System.Web.UI.WebControls.TextBox
        Dim literal904 As System.Web.UI.LiteralControl
        Dim originalUserNameCtrl As System.Web.UI.WebControls.TextBox
        Dim literal905 As System.Web.UI.LiteralControl
        Dim originalDescriptionCtrl As System.Web.UI.WebControls.TextBox
        Dim literal906 As System.Web.UI.LiteralControl
        Dim originalAccountTypeIDCtrl As System.Web.UI.WebControls.TextBox
        Dim literal907, literal197 As System.Web.UI.LiteralControl
        Dim originalNotesCtrl As System.Web.UI.WebControls.TextBox
        Dim literal908 As System.Web.UI.LiteralControl
        Dim originalURLCtrl As System.Web.UI.WebControls.TextBox
        Dim literal909 As System.Web.UI.LiteralControl
        Dim originalPasswordCtrl As System.Web.UI.WebControls.TextBox
        Dim literal910 As System.Web.UI.LiteralControl
        Dim originalExpiryDateCtrl As System.Web.UI.WebControls.TextBox
        Dim literal911 As System.Web.UI.LiteralControl
        Dim originalAllowExportCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal912 As System.Web.UI.LiteralControl
        Dim mainPanelCtrl As Telerik.Web.UI.RadAjaxPanel
        Dim originalPasswordResetEnabledCtrl As System.Web.UI.WebControls.CheckBox
        Dim literal913 As System.Web.UI.LiteralControl
        Dim originalGenericField1Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal914 As System.Web.UI.LiteralControl
        Dim originalGenericField2Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal915 As System.Web.UI.LiteralControl
        Dim originalGenericField3Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal916 As System.Web.UI.LiteralControl
        Dim originalGenericField4Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal917, literal871 As System.Web.UI.LiteralControl
        Dim originalGenericField5Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal918 As System.Web.UI.LiteralControl
        Dim originalGenericField6Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal919 As System.Web.UI.LiteralControl
        Dim originalGenericField7Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal920 As System.Web.UI.LiteralControl
        Dim originalGenericField8Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal921 As System.Web.UI.LiteralControl
        Dim originalGenericField9Ctrl As System.Web.UI.WebControls.TextBox
        Dim literal922 As System.Web.UI.LiteralControl
        ' The form is not yet part of the page while its children are appended. It joins the page,
        ' together with all of them, when __BuildControlTree appends it, and every call below adds
        ' to the form's Controls in sequence.
        Dim parser As System.Web.UI.IParserAccessor = formCtrl
        parser.AddParsedSubObject(literal11)
        ' The script manager is appended before Timer1, RadAjaxManager1 and MainPanel. ASP.NET
        ' AJAX raises an error when a control that needs a script manager comes before it in the
        ' tree, so this call must stay ahead of those three.
        radScriptManagerCtrl = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(radScriptManagerCtrl)
        literal12 = __BuildControl__control12()
        parser.AddParsedSubObject(literal12)
        ' Timer1 is a direct child of the form, so it sits outside MainPanel.
        timer1Ctrl = __BuildControlTimer1()
        parser.AddParsedSubObject(timer1Ctrl)
        literal13 = __BuildControl__control13()
        parser.AddParsedSubObject(literal13)
        ' RadAjaxManager1 comes after the script manager and the timer and ahead of MainPanel and
        ' all later server controls in the form.
        radAjaxManagerCtrl = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(radAjaxManagerCtrl)
        literal197 = __BuildControl__control197()
        parser.AddParsedSubObject(literal197)
        ' MainPanel is the only RadAjaxPanel directly inside the form. Controls appended after it
        ' are its siblings, not its children, so they lie outside the region that the panel
        ' refreshes.
        mainPanelCtrl = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelCtrl)
        literal871 = __BuildControl__control871()
        parser.AddParsedSubObject(literal871)
        ' ResetNotification and ViewPermissionsDiv are generic HTML elements, each followed by its
        ' own literal.
        resetNotificationCtrl = __BuildControlResetNotification()
        parser.AddParsedSubObject(resetNotificationCtrl)
        literal874 = __BuildControl__control874()
        parser.AddParsedSubObject(literal874)
        viewPermissionsDivCtrl = __BuildControlViewPermissionsDiv()
        parser.AddParsedSubObject(viewPermissionsDivCtrl)
        literal877 = __BuildControl__control877()
        parser.AddParsedSubObject(literal877)
        ' SaveProgressImage is placed immediately before SaveButton and CancelButton, with a
        ' literal between each pair.
        saveProgressImageCtrl = __BuildControlSaveProgressImage()
        parser.AddParsedSubObject(saveProgressImageCtrl)
        literal878 = __BuildControl__control878()
        parser.AddParsedSubObject(literal878)
        saveButtonCtrl = __BuildControlSaveButton()
        parser.AddParsedSubObject(saveButtonCtrl)
        literal880 = __BuildControl__control880()
        parser.AddParsedSubObject(literal880)
        cancelButtonCtrl = __BuildControlCancelButton()
        parser.AddParsedSubObject(cancelButtonCtrl)
        literal882 = __BuildControl__control882()
        parser.AddParsedSubObject(literal882)
        ' From here to PG_Pattern the form holds a run of option inputs: the
        ' PG_IncludeAlphaSpecial and PG_IncludeWordPhrases check boxes, then the MinLength and
        ' MaxLength text boxes, then check boxes for character options.
        pgIncludeAlphaSpecialCtrl = __BuildControlPG_IncludeAlphaSpecial()
        parser.AddParsedSubObject(pgIncludeAlphaSpecialCtrl)
        literal883 = __BuildControl__control883()
        parser.AddParsedSubObject(literal883)
        pgIncludeWordPhrasesCtrl = __BuildControlPG_IncludeWordPhrases()
        parser.AddParsedSubObject(pgIncludeWordPhrasesCtrl)
        literal884 = __BuildControl__control884()
        parser.AddParsedSubObject(literal884)
        minLengthCtrl = __BuildControlMinLength()
        parser.AddParsedSubObject(minLengthCtrl)
        literal885 = __BuildControl__control885()
        parser.AddParsedSubObject(literal885)
        maxLengthCtrl = __BuildControlMaxLength()
        parser.AddParsedSubObject(maxLengthCtrl)
        literal886 = __BuildControl__control886()
        parser.AddParsedSubObject(literal886)
        ' Six check boxes follow in a row: LowerCaseChars, UpperCaseChars, NumberChars,
        ' IncludeHigherAlphaRatio, IncludeAmbiguousChars and IncludeSpecialChars.
        lowerCaseCharsCtrl = __BuildControlLowerCaseChars()
        parser.AddParsedSubObject(lowerCaseCharsCtrl)
        literal887 = __BuildControl__control887()
        parser.AddParsedSubObject(literal887)
        upperCaseCharsCtrl = __BuildControlUpperCaseChars()
        parser.AddParsedSubObject(upperCaseCharsCtrl)
        literal888 = __BuildControl__control888()
        parser.AddParsedSubObject(literal888)
        numberCharsCtrl = __BuildControlNumberChars()
        parser.AddParsedSubObject(numberCharsCtrl)
        literal889 = __BuildControl__control889()
        parser.AddParsedSubObject(literal889)
        includeHigherAlphaRatioCtrl = __BuildControlIncludeHigherAlphaRatio()
        parser.AddParsedSubObject(includeHigherAlphaRatioCtrl)
        literal890 = __BuildControl__control890()
        parser.AddParsedSubObject(literal890)
        includeAmbiguousCharsCtrl = __BuildControlIncludeAmbiguousChars()
        parser.AddParsedSubObject(includeAmbiguousCharsCtrl)
        literal891 = __BuildControl__control891()
        parser.AddParsedSubObject(literal891)
        includeSpecialCharsCtrl = __BuildControlIncludeSpecialChars()
        parser.AddParsedSubObject(includeSpecialCharsCtrl)
        literal892 = __BuildControl__control892()
        parser.AddParsedSubObject(literal892)
        ' IncludeSpecialChars is followed by the SpecialChars text box, and IncludeBrackets by
        ' BracketChars, so each of those check boxes sits next to the text box of characters it
        ' names.
        specialCharsCtrl = __BuildControlSpecialChars()
        parser.AddParsedSubObject(specialCharsCtrl)
        literal893 = __BuildControl__control893()
        parser.AddParsedSubObject(literal893)
        includeBracketsCtrl = __BuildControlIncludeBrackets()
        parser.AddParsedSubObject(includeBracketsCtrl)
        literal894 = __BuildControl__control894()
        parser.AddParsedSubObject(literal894)
        bracketCharsCtrl = __BuildControlBracketChars()
        parser.AddParsedSubObject(bracketCharsCtrl)
        literal895 = __BuildControl__control895()
        parser.AddParsedSubObject(literal895)
        ' PG_NumberOfWords through PG_ExcludeChars are all TextBoxes; PG_GeneratePattern, after
        ' them, is a CheckBox followed by the PG_Pattern TextBox.
        pgNumberOfWordsCtrl = __BuildControlPG_NumberOfWords()
        parser.AddParsedSubObject(pgNumberOfWordsCtrl)
        literal896 = __BuildControl__control896()
        parser.AddParsedSubObject(literal896)
        pgMaximumWordLengthCtrl = __BuildControlPG_MaximumWordLength()
        parser.AddParsedSubObject(pgMaximumWordLengthCtrl)
        literal897 = __BuildControl__control897()
        parser.AddParsedSubObject(literal897)
        pgPrefixAppendWordsCtrl = __BuildControlPG_PrefixAppendWords()
        parser.AddParsedSubObject(pgPrefixAppendWordsCtrl)
        literal898 = __BuildControl__control898()
        parser.AddParsedSubObject(literal898)
        pgSeparateWordsWithCtrl = __BuildControlPG_SeparateWordsWith()
        parser.AddParsedSubObject(pgSeparateWordsWithCtrl)
        literal899 = __BuildControl__control899()
        parser.AddParsedSubObject(literal899)
        pgExcludeCharsCtrl = __BuildControlPG_ExcludeChars()
        parser.AddParsedSubObject(pgExcludeCharsCtrl)
        literal900 = __BuildControl__control900()
        parser.AddParsedSubObject(literal900)
        pgGeneratePatternCtrl = __BuildControlPG_GeneratePattern()
        parser.AddParsedSubObject(pgGeneratePatternCtrl)
        literal901 = __BuildControl__control901()
        parser.AddParsedSubObject(literal901)
        pgPatternCtrl = __BuildControlPG_Pattern()
        parser.AddParsedSubObject(pgPatternCtrl)
        literal902 = __BuildControl__control902()
        parser.AddParsedSubObject(literal902)
        ' ResetTaskCount is a TextBox that ends the option run and comes before the
        ' Original-prefixed controls.
        resetTaskCountCtrl = __BuildControlResetTaskCount()
        parser.AddParsedSubObject(resetTaskCountCtrl)
        literal903 = __BuildControl__control903()
        parser.AddParsedSubObject(literal903)
        ' The Original-prefixed controls run from OriginalTitle to OriginalGenericField10. All are
        ' TextBoxes except OriginalAllowExport and OriginalPasswordResetEnabled, which are
        ' CheckBoxes.
        originalTitleCtrl = __BuildControlOriginalTitle()
        parser.AddParsedSubObject(originalTitleCtrl)
        literal904 = __BuildControl__control904()
        parser.AddParsedSubObject(literal904)
        originalUserNameCtrl = __BuildControlOriginalUserName()
        parser.AddParsedSubObject(originalUserNameCtrl)
        literal905 = __BuildControl__control905()
        parser.AddParsedSubObject(literal905)
        originalDescriptionCtrl = __BuildControlOriginalDescription()
        parser.AddParsedSubObject(originalDescriptionCtrl)
        literal906 = __BuildControl__control906()
        parser.AddParsedSubObject(literal906)
        originalAccountTypeIDCtrl = __BuildControlOriginalAccountTypeID()
        parser.AddParsedSubObject(originalAccountTypeIDCtrl)
        literal907 = __BuildControl__control907()
        parser.AddParsedSubObject(literal907)
        originalNotesCtrl = __BuildControlOriginalNotes()
        parser.AddParsedSubObject(originalNotesCtrl)
        literal908 = __BuildControl__control908()
        parser.AddParsedSubObject(literal908)
        originalURLCtrl = __BuildControlOriginalURL()
        parser.AddParsedSubObject(originalURLCtrl)
        literal909 = __BuildControl__control909()
        parser.AddParsedSubObject(literal909)
        originalPasswordCtrl = __BuildControlOriginalPassword()
        parser.AddParsedSubObject(originalPasswordCtrl)
        literal910 = __BuildControl__control910()
        parser.AddParsedSubObject(literal910)
        originalExpiryDateCtrl = __BuildControlOriginalExpiryDate()
        parser.AddParsedSubObject(originalExpiryDateCtrl)
        literal911 = __BuildControl__control911()
        parser.AddParsedSubObject(literal911)
        ' A CheckBox posts back only its checked state, so code that compares this control must
        ' read Checked rather than Text.
        originalAllowExportCtrl = __BuildControlOriginalAllowExport()
        parser.AddParsedSubObject(originalAllowExportCtrl)
        literal912 = __BuildControl__control912()
        parser.AddParsedSubObject(literal912)
        originalPasswordResetEnabledCtrl = __BuildControlOriginalPasswordResetEnabled()
        parser.AddParsedSubObject(originalPasswordResetEnabledCtrl)
        literal913 = __BuildControl__control913()
        parser.AddParsedSubObject(literal913)
        ' The ten OriginalGenericField controls are built in field order 1 to 10, with a literal
        ' after each.
        originalGenericField1Ctrl = __BuildControlOriginalGenericField1()
        parser.AddParsedSubObject(originalGenericField1Ctrl)
        literal914 = __BuildControl__control914()
        parser.AddParsedSubObject(literal914)
        originalGenericField2Ctrl = __BuildControlOriginalGenericField2()
        parser.AddParsedSubObject(originalGenericField2Ctrl)
        literal915 = __BuildControl__control915()
        parser.AddParsedSubObject(literal915)
        originalGenericField3Ctrl = __BuildControlOriginalGenericField3()
        parser.AddParsedSubObject(originalGenericField3Ctrl)
        literal916 = __BuildControl__control916()
        parser.AddParsedSubObject(literal916)
        originalGenericField4Ctrl = __BuildControlOriginalGenericField4()
        parser.AddParsedSubObject(originalGenericField4Ctrl)
        literal917 = __BuildControl__control917()
        parser.AddParsedSubObject(literal917)
        originalGenericField5Ctrl = __BuildControlOriginalGenericField5()
        parser.AddParsedSubObject(originalGenericField5Ctrl)
        literal918 = __BuildControl__control918()
        parser.AddParsedSubObject(literal918)
        originalGenericField6Ctrl = __BuildControlOriginalGenericField6()
        parser.AddParsedSubObject(originalGenericField6Ctrl)
        literal919 = __BuildControl__control919()
        parser.AddParsedSubObject(literal919)
        originalGenericField7Ctrl = __BuildControlOriginalGenericField7()
        parser.AddParsedSubObject(originalGenericField7Ctrl)
        literal920 = __BuildControl__control920()
        parser.AddParsedSubObject(literal920)
        originalGenericField8Ctrl = __BuildControlOriginalGenericField8()
        parser.AddParsedSubObject(originalGenericField8Ctrl)
        literal921 = __BuildControl__control921()
        parser.AddParsedSubObject(literal921)
        originalGenericField9Ctrl = __BuildControlOriginalGenericField9()
        parser.AddParsedSubObject(originalGenericField9Ctrl)
        literal922 = __BuildControl__control922()
        parser.AddParsedSubObject(literal922)
        originalGenericField10Ctrl = __BuildControlOriginalGenericField10()
        parser.AddParsedSubObject(originalGenericField10Ctrl)
        literal923 = __BuildControl__control923()
        parser.AddParsedSubObject(literal923)
        ' bottomPositionDivx is an HtmlInputHidden and is separate from the bottomPositionDiv
        ' element on the details tab; a hidden input's value is posted back with the form.
        bottomPositionDivxCtrl = __BuildControlbottomPositionDivx()
        parser.AddParsedSubObject(bottomPositionDivxCtrl)
        literal924 = __BuildControl__control924()
        parser.AddParsedSubObject(literal924)
        ' BadPasswords, BadPasswordFound and LinkID are TextBoxes appended directly to the form.
        badPasswordsCtrl = __BuildControlBadPasswords()
        parser.AddParsedSubObject(badPasswordsCtrl)
        literal925 = __BuildControl__control925()
        parser.AddParsedSubObject(literal925)
        badPasswordFoundCtrl = __BuildControlBadPasswordFound()
        parser.AddParsedSubObject(badPasswordFoundCtrl)
        literal926 = __BuildControl__control926()
        parser.AddParsedSubObject(literal926)
        linkIDCtrl = __BuildControlLinkID()
        parser.AddParsedSubObject(linkIDCtrl)
        literal927 = __BuildControl__control927()
        parser.AddParsedSubObject(literal927)
        ' PasswordVisible, UserNameVisible and PasswordStrengthVisible are TextBoxes, while the
        ' ten GenericFieldN_Visible controls that follow are CheckBoxes, so the first three are
        ' read through Text and the other ten through Checked.
        passwordVisibleCtrl = __BuildControlPasswordVisible()
        parser.AddParsedSubObject(passwordVisibleCtrl)
        literal928 = __BuildControl__control928()
        parser.AddParsedSubObject(literal928)
        userNameVisibleCtrl = __BuildControlUserNameVisible()
        parser.AddParsedSubObject(userNameVisibleCtrl)
        literal929 = __BuildControl__control929()
        parser.AddParsedSubObject(literal929)
        passwordStrengthVisibleCtrl = __BuildControlPasswordStrengthVisible()
        parser.AddParsedSubObject(passwordStrengthVisibleCtrl)
        literal930 = __BuildControl__control930()
        parser.AddParsedSubObject(literal930)
        genericField1VisibleCtrl = __BuildControlGenericField1_Visible()
        parser.AddParsedSubObject(genericField1VisibleCtrl)
        literal931 = __BuildControl__control931()
        parser.AddParsedSubObject(literal931)
        genericField2VisibleCtrl = __BuildControlGenericField2_Visible()
        parser.AddParsedSubObject(genericField2VisibleCtrl)
        literal932 = __BuildControl__control932()
        parser.AddParsedSubObject(literal932)
        genericField3VisibleCtrl = __BuildControlGenericField3_Visible()
        parser.AddParsedSubObject(genericField3VisibleCtrl)
        literal933 = __BuildControl__control933()
        parser.AddParsedSubObject(literal933)
        genericField4VisibleCtrl = __BuildControlGenericField4_Visible()
        parser.AddParsedSubObject(genericField4VisibleCtrl)
        literal934 = __BuildControl__control934()
        parser.AddParsedSubObject(literal934)
        genericField5VisibleCtrl = __BuildControlGenericField5_Visible()
        parser.AddParsedSubObject(genericField5VisibleCtrl)
        literal935 = __BuildControl__control935()
        parser.AddParsedSubObject(literal935)
        genericField6VisibleCtrl = __BuildControlGenericField6_Visible()
        parser.AddParsedSubObject(genericField6VisibleCtrl)
        literal936 = __BuildControl__control936()
        parser.AddParsedSubObject(literal936)
        genericField7VisibleCtrl = __BuildControlGenericField7_Visible()
        parser.AddParsedSubObject(genericField7VisibleCtrl)
        literal937 = __BuildControl__control937()
        parser.AddParsedSubObject(literal937)
        genericField8VisibleCtrl = __BuildControlGenericField8_Visible()
        parser.AddParsedSubObject(genericField8VisibleCtrl)
        literal938 = __BuildControl__control938()
        parser.AddParsedSubObject(literal938)
        genericField9VisibleCtrl = __BuildControlGenericField9_Visible()
        parser.AddParsedSubObject(genericField9VisibleCtrl)
        literal939 = __BuildControl__control939()
        parser.AddParsedSubObject(literal939)
        genericField10VisibleCtrl = __BuildControlGenericField10_Visible()
        parser.AddParsedSubObject(genericField10VisibleCtrl)
        literal940 = __BuildControl__control940()
        parser.AddParsedSubObject(literal940)
        ' Ten GenericFieldNFieldType TextBoxes follow in order 1 to 10, then ten
        ' GenericFieldNPasswordGeneratorID TextBoxes in the same order, so each generic field has
        ' a visibility box, a field type box and a generator ID box in the form.
        genericField1FieldTypeCtrl = __BuildControlGenericField1FieldType()
        parser.AddParsedSubObject(genericField1FieldTypeCtrl)
        literal941 = __BuildControl__control941()
        parser.AddParsedSubObject(literal941)
        genericField2FieldTypeCtrl = __BuildControlGenericField2FieldType()
        parser.AddParsedSubObject(genericField2FieldTypeCtrl)
        literal942 = __BuildControl__control942()
        parser.AddParsedSubObject(literal942)
        genericField3FieldTypeCtrl = __BuildControlGenericField3FieldType()
        parser.AddParsedSubObject(genericField3FieldTypeCtrl)
        literal943 = __BuildControl__control943()
        parser.AddParsedSubObject(literal943)
        genericField4FieldTypeCtrl = __BuildControlGenericField4FieldType()
        parser.AddParsedSubObject(genericField4FieldTypeCtrl)
        literal944 = __BuildControl__control944()
        parser.AddParsedSubObject(literal944)
        genericField5FieldTypeCtrl = __BuildControlGenericField5FieldType()
        parser.AddParsedSubObject(genericField5FieldTypeCtrl)
        literal945 = __BuildControl__control945()
        parser.AddParsedSubObject(literal945)
        genericField6FieldTypeCtrl = __BuildControlGenericField6FieldType()
        parser.AddParsedSubObject(genericField6FieldTypeCtrl)
        literal946 = __BuildControl__control946()
        parser.AddParsedSubObject(literal946)
        genericField7FieldTypeCtrl = __BuildControlGenericField7FieldType()
        parser.AddParsedSubObject(genericField7FieldTypeCtrl)
        literal947 = __BuildControl__control947()
        parser.AddParsedSubObject(literal947)
        genericField8FieldTypeCtrl = __BuildControlGenericField8FieldType()
        parser.AddParsedSubObject(genericField8FieldTypeCtrl)
        literal948 = __BuildControl__control948()
        parser.AddParsedSubObject(literal948)
        genericField9FieldTypeCtrl = __BuildControlGenericField9FieldType()
        parser.AddParsedSubObject(genericField9FieldTypeCtrl)
        literal949 = __BuildControl__control949()
        parser.AddParsedSubObject(literal949)
        genericField10FieldTypeCtrl = __BuildControlGenericField10FieldType()
        parser.AddParsedSubObject(genericField10FieldTypeCtrl)
        literal950 = __BuildControl__control950()
        parser.AddParsedSubObject(literal950)
        genericField1PasswordGeneratorIDCtrl = __BuildControlGenericField1PasswordGeneratorID()
        parser.AddParsedSubObject(genericField1PasswordGeneratorIDCtrl)
        literal951 = __BuildControl__control951()
        parser.AddParsedSubObject(literal951)
        genericField2PasswordGeneratorIDCtrl = __BuildControlGenericField2PasswordGeneratorID()
        parser.AddParsedSubObject(genericField2PasswordGeneratorIDCtrl)
        literal952 = __BuildControl__control952()
        parser.AddParsedSubObject(literal952)
        genericField3PasswordGeneratorIDCtrl = __BuildControlGenericField3PasswordGeneratorID()
        parser.AddParsedSubObject(genericField3PasswordGeneratorIDCtrl)
        literal953 = __BuildControl__control953()
        parser.AddParsedSubObject(literal953)
        genericField4PasswordGeneratorIDCtrl = __BuildControlGenericField4PasswordGeneratorID()
        parser.AddParsedSubObject(genericField4PasswordGeneratorIDCtrl)
        literal954 = __BuildControl__control954()
        parser.AddParsedSubObject(literal954)
        genericField5PasswordGeneratorIDCtrl = __BuildControlGenericField5PasswordGeneratorID()
        parser.AddParsedSubObject(genericField5PasswordGeneratorIDCtrl)
        literal955 = __BuildControl__control955()
        parser.AddParsedSubObject(literal955)
        genericField6PasswordGeneratorIDCtrl = __BuildControlGenericField6PasswordGeneratorID()
        parser.AddParsedSubObject(genericField6PasswordGeneratorIDCtrl)
        literal956 = __BuildControl__control956()
        parser.AddParsedSubObject(literal956)
        genericField7PasswordGeneratorIDCtrl = __BuildControlGenericField7PasswordGeneratorID()
        parser.AddParsedSubObject(genericField7PasswordGeneratorIDCtrl)
        literal957 = __BuildControl__control957()
        parser.AddParsedSubObject(literal957)
        genericField8PasswordGeneratorIDCtrl = __BuildControlGenericField8PasswordGeneratorID()
        parser.AddParsedSubObject(genericField8PasswordGeneratorIDCtrl)
        literal958 = __BuildControl__control958()
        parser.AddParsedSubObject(literal958)
        genericField9PasswordGeneratorIDCtrl = __BuildControlGenericField9PasswordGeneratorID()
        parser.AddParsedSubObject(genericField9PasswordGeneratorIDCtrl)
        literal959 = __BuildControl__control959()
        parser.AddParsedSubObject(literal959)
        genericField10PasswordGeneratorIDCtrl = __BuildControlGenericField10PasswordGeneratorID()
        parser.AddParsedSubObject(genericField10PasswordGeneratorIDCtrl)
        literal960 = __BuildControl__control960()
        parser.AddParsedSubObject(literal960)
        ' OriginalWebUser_ID and OriginalWebPassword_ID are TextBoxes whose builder names keep the
        ' underscore.
        originalWebUserIDCtrl = __BuildControlOriginalWebUser_ID()
        parser.AddParsedSubObject(originalWebUserIDCtrl)
        literal961 = __BuildControl__control961()
        parser.AddParsedSubObject(literal961)
        originalWebPasswordIDCtrl = __BuildControlOriginalWebPassword_ID()
        parser.AddParsedSubObject(originalWebPasswordIDCtrl)
        literal962 = __BuildControl__control962()
        parser.AddParsedSubObject(literal962)
        ' PrivilegedAccountID and UserHasPermissionsToPrivilegedAccountCredential are both
        ' TextBoxes, so the permission value is held as text, followed by the Permalink TextBox.
        privilegedAccountIDCtrl = __BuildControlPrivilegedAccountID()
        parser.AddParsedSubObject(privilegedAccountIDCtrl)
        literal963 = __BuildControl__control963()
        parser.AddParsedSubObject(literal963)
        userHasPermissionsCtrl = __BuildControlUserHasPermissionsToPrivilegedAccountCredential()
        parser.AddParsedSubObject(userHasPermissionsCtrl)
        literal964 = __BuildControl__control964()
        parser.AddParsedSubObject(literal964)
        permalinkCtrl = __BuildControlPermalink()
        parser.AddParsedSubObject(permalinkCtrl)
        literal965 = __BuildControl__control965()
        parser.AddParsedSubObject(literal965)
        ' IE11PasswordFieldFix is a TextBox and the last input appended before the validators.
        ie11PasswordFieldFixCtrl = __BuildControlIE11PasswordFieldFix()
        parser.AddParsedSubObject(ie11PasswordFieldFixCtrl)
        literal966 = __BuildControl__control966()
        parser.AddParsedSubObject(literal966)
        ' The validators start here. They are siblings of the controls they check, not children of
        ' them, and each validator's place in this sequence decides where its message renders.
        titleValidatorCtrl = __BuildControlTitle_RequiredFieldValidator()
        parser.AddParsedSubObject(titleValidatorCtrl)
        literal967 = __BuildControl__control967()
        parser.AddParsedSubObject(literal967)
        userNameValidatorCtrl = __BuildControlUserName_RequiredFieldValidator()
        parser.AddParsedSubObject(userNameValidatorCtrl)
        literal968 = __BuildControl__control968()
        parser.AddParsedSubObject(literal968)
        descriptionValidatorCtrl = __BuildControlDescription_RequiredFieldValidator()
        parser.AddParsedSubObject(descriptionValidatorCtrl)
        literal969 = __BuildControl__control969()
        parser.AddParsedSubObject(literal969)
        ' GenericField1 through GenericField10 each get a RequiredFieldValidator, built in numeric
        ' order with a literal after each.
        genericField1ValidatorCtrl = __BuildControlGenericField1_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField1ValidatorCtrl)
        literal970 = __BuildControl__control970()
        parser.AddParsedSubObject(literal970)
        genericField2ValidatorCtrl = __BuildControlGenericField2_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField2ValidatorCtrl)
        literal971 = __BuildControl__control971()
        parser.AddParsedSubObject(literal971)
        genericField3ValidatorCtrl = __BuildControlGenericField3_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField3ValidatorCtrl)
        literal972 = __BuildControl__control972()
        parser.AddParsedSubObject(literal972)
        genericField4ValidatorCtrl = __BuildControlGenericField4_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField4ValidatorCtrl)
        literal973 = __BuildControl__control973()
        parser.AddParsedSubObject(literal973)
        genericField5ValidatorCtrl = __BuildControlGenericField5_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField5ValidatorCtrl)
        literal974 = __BuildControl__control974()
        parser.AddParsedSubObject(literal974)
        genericField6ValidatorCtrl = __BuildControlGenericField6_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField6ValidatorCtrl)
        literal975 = __BuildControl__control975()
        parser.AddParsedSubObject(literal975)
        genericField7ValidatorCtrl = __BuildControlGenericField7_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField7ValidatorCtrl)
        literal976 = __BuildControl__control976()
        parser.AddParsedSubObject(literal976)
        genericField8ValidatorCtrl = __BuildControlGenericField8_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField8ValidatorCtrl)
        literal977 = __BuildControl__control977()
        parser.AddParsedSubObject(literal977)
        genericField9ValidatorCtrl = __BuildControlGenericField9_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField9ValidatorCtrl)
        literal978 = __BuildControl__control978()
        parser.AddParsedSubObject(literal978)
        genericField10ValidatorCtrl = __BuildControlGenericField10_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField10ValidatorCtrl)
        literal979 = __BuildControl__control979()
        parser.AddParsedSubObject(literal979)
        ' Although the builder's name says RequiredFieldValidator, this control is typed
        ' CustomValidator, so its check comes from its validation handler rather than from a
        ' required-value rule.
        accountTypeValidatorCtrl = __BuildControlAccountType_RequiredFieldValidator()
        parser.AddParsedSubObject(accountTypeValidatorCtrl)
        literal980 = __BuildControl__control980()
        parser.AddParsedSubObject(literal980)
        urlValidatorCtrl = __BuildControlURL_RequiredFieldValidator()
        parser.AddParsedSubObject(urlValidatorCtrl)
        literal981 = __BuildControl__control981()
        parser.AddParsedSubObject(literal981)
        ' Password and ConfirmPassword each have their own required validator. CompareValidator1
        ' and RegularExpressionValidator1 come after the ExpiryDate and Notes validators.
        passwordValidatorCtrl = __BuildControlPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(passwordValidatorCtrl)
        literal982 = __BuildControl__control982()
        parser.AddParsedSubObject(literal982)
        confirmPasswordValidatorCtrl = __BuildControlConfirmPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(confirmPasswordValidatorCtrl)
        literal983 = __BuildControl__control983()
        parser.AddParsedSubObject(literal983)
        expiryDateValidatorCtrl = __BuildControlExpiryDate_RequiredFieldValidator()
        parser.AddParsedSubObject(expiryDateValidatorCtrl)
        literal984 = __BuildControl__control984()
        parser.AddParsedSubObject(literal984)
        notesValidatorCtrl = __BuildControlNotes_RequiredFieldValidator()
        parser.AddParsedSubObject(notesValidatorCtrl)
        literal985 = __BuildControl__control985()
        parser.AddParsedSubObject(literal985)
        compareValidatorCtrl = __BuildControlCompareValidator1()
        parser.AddParsedSubObject(compareValidatorCtrl)
        literal986 = __BuildControl__control986()
        parser.AddParsedSubObject(literal986)
        regularExpressionValidatorCtrl = __BuildControlRegularExpressionValidator1()
        parser.AddParsedSubObject(regularExpressionValidatorCtrl)
        literal987 = __BuildControl__control987()
        parser.AddParsedSubObject(literal987)
        ' ValidationSummary1 comes after every validator in the form. A summary collects messages
        ' from the page's validators, so its position decides only where the list appears.
        validationSummaryCtrl = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(validationSummaryCtrl)
        literal988 = __BuildControl__control988()
        parser.AddParsedSubObject(literal988)
        ' hiddenPasswordField and hidingClass are HtmlInputHidden controls, which render as hidden
        ' inputs whose values post back with the form.
        hiddenPasswordFieldCtrl = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenPasswordFieldCtrl)
        literal989 = __BuildControl__control989()
        parser.AddParsedSubObject(literal989)
        hidingClassCtrl = __BuildControlhidingClass()
        parser.AddParsedSubObject(hidingClassCtrl)
        literal990 = __BuildControl__control990()
        parser.AddParsedSubObject(literal990)
        ' SaveButton2, AddAuditLink and StartTimerButton are the last server controls in the form,
        ' each followed by a literal.
        saveButton2Ctrl = __BuildControlSaveButton2()
        parser.AddParsedSubObject(saveButton2Ctrl)
        literal991 = __BuildControl__control991()
        parser.AddParsedSubObject(literal991)
        addAuditLinkCtrl = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(addAuditLinkCtrl)
        literal992 = __BuildControl__control992()
        parser.AddParsedSubObject(literal992)
        startTimerButtonCtrl = __BuildControlStartTimerButton()
        parser.AddParsedSubObject(startTimerButtonCtrl)
        literal993 = __BuildControl__control993()
        parser.AddParsedSubObject(literal993)
        ' Runs after all of the form's children have been appended, so it follows every trace call
        ' made while building them.
        Me.__PageInspector_SetTraceData(New Object() {formCtrl, Nothing, 45281, 143710, False})
        ' If any builder above throws, the exception leaves this method before the form is
        ' returned, so __BuildControlTree never appends a partly built form. On success the form
        ' goes between the middle and closing literals.
        Return formCtrl
    End Function
End Class
End Namespace
