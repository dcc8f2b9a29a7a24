Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Each call returns a new LiteralControl holding a line break and four spaces. It is rendered
    ''' verbatim between validators to keep the emitted markup's layout, so adding the result twice
    ''' would duplicate that whitespace.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control967() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        ' The trace call receives the fully built literal, text already set, just before it goes
        ' back to the caller that adds it to the page.
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 183980, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' The RequiredFieldValidator fails when the trimmed value of the control with ID "UserName"
    ''' equals InitialValue, which is empty by default. For example "   " trims to "" and fails,
    ''' while " bob " passes.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlUserName_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        ' The new instance is stored in the page field before it is configured, so page code reads
        ' the same object the tree renders. Calling the builder again would replace the field's
        ' reference with a fresh validator.
        UserName_RequiredFieldValidator = validator
        ' The skin is applied first so that the ID, target, Display and ErrorMessage set below
        ' overwrite any values a theme skin supplies for this validator type.
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "UserName_RequiredFieldValidator"
        ' ControlToValidate is an ID string resolved in the same naming container when the
        ' validator checks its properties. Renaming the "UserName" control without changing this
        ' string makes ASP.NET throw instead of validating.
        validator.ControlToValidate = "UserName"
        ' With Display None no inline text is rendered. A failure still makes Page.IsValid false,
        ' and the ErrorMessage only reaches the user through a ValidationSummary or code that
        ' reads it.
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "UserName is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 183986, 197, False})
        Return validator
    End Function

    ''' <summary>
    ''' This is the same whitespace literal, placed between the UserName and Description validators.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control968() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 184183, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' This builder follows the UserName pattern for the "Description" control. The ID must stay
    ''' unique in its naming container, or adding it to the page throws.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDescription_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        Description_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "Description_RequiredFieldValidator"
        ' Blank or whitespace-only Description text fails with the message below.
        validator.ControlToValidate = "Description"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Description is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 184189, 206, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control969() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 184395, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' This builder and the GenericField2–GenericField10 builders after it differ only in the digit
    ''' used in the field, ID, target and message. Adding another one needs all four changed
    ''' together, plus a page field of the same name.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        ' Each GenericField validator is kept in its own field, so page code can read or toggle
        ' them one by one, for example by setting Enabled.
        GenericField1_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField1_RequiredFieldValidator"
        ' The target "GenericField1" must be an ID in the same naming container. A misspelt target
        ' only fails when validation properties are checked, not when this line runs.
        validator.ControlToValidate = "GenericField1"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 1 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 184401, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control970() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 184615, 6, True})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField2_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField2_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField2_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField2"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 2 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 184621, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control971() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 184835, 6, True})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField3_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField3_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField3"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 3 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 184841, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control972() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 185055, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' This is the fourth generic field check. Like the others it treats whitespace-only input as
    ''' empty because the value is trimmed first.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField4_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField4_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField4"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 4 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 185061, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control973() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 185275, 6, True})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField5_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField5_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField5"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 5 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 185281, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control974() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 185495, 6, True})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField6_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField6_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField6_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField6"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 6 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 185501, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control975() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 185715, 6, True})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField7_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField7_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField7_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField7"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 7 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 185721, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control976() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 185935, 6, True})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField8_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField8_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField8_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField8"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 8 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 185941, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control977() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186155, 6, True})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField9_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField9_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField9"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 9 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 186161, 214, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control978() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186375, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' This is the last generic field builder. Apart from the two-digit suffix in its strings, it
    ''' is identical to GenericField1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField10_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        GenericField10_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "GenericField10_RequiredFieldValidator"
        validator.ControlToValidate = "GenericField10"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Generic Field 10 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 186381, 217, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control979() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186598, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' This is a CustomValidator, not a RequiredFieldValidator, despite the field name. With no
    ''' ControlToValidate it does not skip empty input, and the browser calls the script function
    ''' named validateCombo.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAccountType_RequiredFieldValidator() As CustomValidator
        Dim validator As CustomValidator = New CustomValidator()
        ' Code that reads this field must treat it as a CustomValidator. RequiredFieldValidator
        ' members such as InitialValue are not available on it.
        AccountType_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "AccountType_RequiredFieldValidator"
        ' On the server the result comes from ServerValidate subscribers. The event arguments
        ' start with IsValid True, so the outcome without a subscriber is valid.
        validator.ClientValidationFunction = "validateCombo"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Account Type is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 186604, 202, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control980() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186806, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' The URL field is only checked for being non-empty after trimming. Any non-blank text, such
    ''' as "abc", passes here.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlURL_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        URL_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "URL_RequiredFieldValidator"
        validator.ControlToValidate = "URL"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "URL is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 186812, 182, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control981() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186994, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' Blank password entries fail here. This check also keeps the later CompareValidator
    ''' meaningful, because that validator passes when its target is empty.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPassword_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        Password_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "Password_RequiredFieldValidator"
        validator.ControlToValidate = "Password"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Password is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 187000, 197, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control982() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 187197, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' This separate required check on ConfirmPassword is needed because CompareValidator1 reports
    ''' valid when ConfirmPassword is empty. Without it, Password "abc" with ConfirmPassword ""
    ''' would pass the match check.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlConfirmPassword_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        ConfirmPassword_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "ConfirmPassword_RequiredFieldValidator"
        validator.ControlToValidate = "ConfirmPassword"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Confirm Password is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 187203, 219, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control983() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 187422, 6, True})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlExpiryDate_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        ExpiryDate_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "ExpiryDate_RequiredFieldValidator"
        ' The validator's name says ExpiryDate, but it targets the control whose ID is
        ' "Raddatepicker1". Renaming that control requires changing this string, not the
        ' validator's own ID.
        validator.ControlToValidate = "Raddatepicker1"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Expiry Date is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 187428, 208, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control984() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 187636, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' The target must be a control whose type declares a validation property through
    ''' ValidationPropertyAttribute. Otherwise ASP.NET throws when this RequiredFieldValidator
    ''' checks its properties.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlNotes_RequiredFieldValidator() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        Notes_RequiredFieldValidator = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "Notes_RequiredFieldValidator"
        ' As with the expiry date, the notes check is bound to the ID "RadEditor1", not to a
        ' control named Notes.
        validator.ControlToValidate = "RadEditor1"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Notes is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 187642, 193, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control985() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 187835, 6, True})
        Return control
    End Function

    ''' <summary>
    ''' The CompareValidator keeps the default Operator Equal and Type String, so the two entries
    ''' must match exactly, case included. For example Password "Secret" with ConfirmPassword
    ''' "secret" fails.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlCompareValidator1() As CompareValidator
        Dim validator As CompareValidator = New CompareValidator()
        CompareValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "CompareValidator1"
        validator.ControlToValidate = "ConfirmPassword"
        ' ControlToCompare names the reference control, and ControlToValidate holds the value
        ' being checked. Both IDs must resolve in the same naming container.
        validator.ControlToCompare = "Password"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "The Password and Confirm Password fields must match."
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 187841, 230, False})
        Return validator
    End Function

    ''' <summary>
    ''' This literal differs from the others by a leading space before the line break, so its text
    ''' is seven characters instead of six.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control986() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(" " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 188071, 7, True})
        Return control
    End Function

    ''' <summary>
    ''' The RegularExpressionValidator passes when the field is empty, so Add Days to Expiry Date is
    ''' optional. Only non-empty text is matched against the expression below.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator1"
        validator.ControlToValidate = "AddDaysToExpiryDate"
        validator.Display = ValidatorDisplay.None
        ' The pattern allows an optional plus, a first digit 1–9, more digits, an optional dot,
        ' and trailing zeros only. Traced: "15", "+3", "7.00" and "10." match; "0", "07", "-5" and
        ' "2.5" fail because of the leading-digit rule, the sign or a nonzero fraction.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ' Display is None, so this message is the only hint the user gets. It names the tab
        ' because the target control may sit on a tab that is not currently visible.
        validator.ErrorMessage = "Please enter a positive integer value for the Add Days to Expiry Date field - on the Reset Options tab"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 188078, 331, False})
        Return validator
    End Function

    ''' <summary>
    ''' This is the final whitespace literal, following the regular expression validator.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control987() As LiteralControl
        Dim control As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 188409, 6, True})
        Return control
    End Function
End Class
End Namespace
