Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControl__control656 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control656() As System.Web.UI.LiteralControl
        ' Builds the fixed notice text placed inside SecurityTabAdminAlert, after its other two
        ' children.
        Dim ctrl As System.Web.UI.LiteralControl
        ' The string begins with a non-breaking space so the sentence keeps a gap from the image
        ' before it. It ends with two <br /> tags that push the following content down two lines.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        &nbsp;Only Administrators of this Password List are able to change these settings." & vbCrLf & "                         <br /><br />" & vbCrLf & "                    ")
        ' Here the trace data is packed into one Object array: the control, Nothing, two numbers
        ' and True, the flag this file passes for literal text.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145936, 169, True})
        ' Assigning to the function name sets the return value. Execution still runs on to End
        ' Function, which is where the control is handed back.
        __BuildControl__control656 = ctrl
    End Function

    '''<summary>
    '''SecurityTabAdminAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSecurityTabAdminAlert() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds a div that groups an image and the admin-only notice; __BuildControlSecurityPage
        ' receives it as one child.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The field is set before any property, so page code using SecurityTabAdminAlert works on
        ' this same object.
        Me.SecurityTabAdminAlert = ctrl
        ctrl.ID = "SecurityTabAdminAlert"
        ' Hidden by default. A control with Visible false renders nothing, children included, so
        ' the notice stays off the page unless something sets Visible to True later.
        ctrl.Visible = false
        ' Inline float and padding place the notice beside the content before it rather than below
        ' it.
        ctrl.Attributes("style") = "padding-left: 20px; float: left;"
        ' AddParsedSubObject is reached through IParserAccessor. For a plain control it appends
        ' the child to Controls, so the order of the following calls is the render order.
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        ' __BuildControl__control655 and __BuildControlImage5 come before the notice text;
        ' swapping them would move the text ahead of the image.
        parser.AddParsedSubObject(__BuildControl__control655())
        parser.AddParsedSubObject(__BuildControlImage5())
        parser.AddParsedSubObject(__BuildControl__control656())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 145674, 437, False})
        __BuildControlSecurityTabAdminAlert = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control657 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control657() As System.Web.UI.LiteralControl
        ' Builds the markup that ends the security tab.
        Dim ctrl As System.Web.UI.LiteralControl
        ' Closes a fieldset and a div that earlier literal text in the same page view opened. The
        ' closing tags only nest correctly while this literal stays last among SecurityPage's
        ' children.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                </fieldset>" & vbCrLf & vbCrLf & "                 " & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146111, 80, True})
        __BuildControl__control657 = ctrl
    End Function

    '''<summary>
    '''SecurityPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSecurityPage() As Telerik.Web.UI.RadPageView
        ' Builds the page view that holds the security settings and returns it with all its
        ' children attached.
        Dim ctrl As Telerik.Web.UI.RadPageView
        ctrl = New Telerik.Web.UI.RadPageView

        ' The field is set first so SecurityPage refers to this instance from the start.
        Me.SecurityPage = ctrl
        ' The theme is applied first, then the explicit ID and style, so the explicit values win.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurityPage"
        ' Absolute position, a white background and z-index 100 stack this view above any content
        ' with a lower z-index at the same spot. ADActionsTab uses the same style string.
        ctrl.Attributes("style") = "position: absolute; background-color: White; z-index: 100;"
        ' The children added below alternate literal markup with controls, and each literal
        ' supplies the HTML that sits between two controls. The sequence must stay intact, or tags
        ' opened in one literal lose their closing partner.
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(__BuildControl__control611())
        parser.AddParsedSubObject(__BuildControlRequiresCheckOut())
        parser.AddParsedSubObject(__BuildControl__control612())
        parser.AddParsedSubObject(__BuildControlChangeOnCheckin())
        parser.AddParsedSubObject(__BuildControl__control613())
        ' The check-in hour and minute controls have __BuildControl__control639 between them, so
        ' the two pickers render with that markup in between.
        parser.AddParsedSubObject(__BuildControlCheckInHour())
        parser.AddParsedSubObject(__BuildControl__control639())
        parser.AddParsedSubObject(__BuildControlCheckInMin())
        parser.AddParsedSubObject(__BuildControl__control653())
        parser.AddParsedSubObject(__BuildControlAllowExport())
        parser.AddParsedSubObject(__BuildControl__control654())
        ' The admin alert div goes in after AllowExport and the literal that follows it, so it
        ' renders before the </fieldset> written by __BuildControl__control657.
        parser.AddParsedSubObject(__BuildControlSecurityTabAdminAlert())
        parser.AddParsedSubObject(__BuildControl__control657())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139331, 6882, False})
        __BuildControlSecurityPage = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control658 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control658() As System.Web.UI.LiteralControl
        ' Literal markup placed between the security page view and the Active Directory page view.
        Dim ctrl As System.Web.UI.LiteralControl
        ' These HTML comments pass through to the rendered page as text, so they appear in the
        ' browser source but not on screen.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Security Tab -->  " & vbCrLf & vbCrLf & "       <!-- Beginning of Active Directory Actions Tab -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146213, 113, True})
        __BuildControl__control658 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control659 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control659() As System.Web.UI.LiteralControl
        ' Opens the Active Directory actions block.
        Dim ctrl As System.Web.UI.LiteralControl
        ' The opening div here is closed by the "</div>" in __BuildControl__control663, the last
        ' child of ADActionsTab. The text states that the checked actions run on Save whether or
        ' not the password changes.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "            <div id=""ADActionsDIV"" style=""padding-left: 12px; padding-right: 7px; padding-top: 10px; width: 600px;"">" & vbCrLf & "                                " & vbCrLf & "                    You can perform any one of the following Active Directory Actions when you click on the 'Save' button. These actions will occur regardless of whether you change the password for this account or not.<br /><br />" & vbCrLf & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146447, 408, True})
        __BuildControl__control659 = ctrl
    End Function

    '''<summary>
    '''UnlockAccountCheckbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUnlockAccountCheckbox() As System.Web.UI.WebControls.CheckBox
        ' Builds the first of the four action checkboxes in ADActionsTab.
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox

        ' The field is assigned before the properties, so UnlockAccountCheckbox is the configured
        ' instance that is added to the page view.
        Me.UnlockAccountCheckbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UnlockAccountCheckbox"
        ' Starts unchecked, as do the other three action checkboxes built in this file.
        ctrl.Checked = false
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146855, 74, False})
        __BuildControlUnlockAccountCheckbox = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control660 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control660() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Label text rendered right after the checkbox. The <br /> ends the line so each checkbox
        ' and its text take one row.
        ctrl = New System.Web.UI.LiteralControl(" Unlock this account if locked<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146929, 58, True})
        __BuildControl__control660 = ctrl
    End Function

    '''<summary>
    '''ChangePasswordFirstLoginCheckbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlChangePasswordFirstLoginCheckbox() As System.Web.UI.WebControls.CheckBox
        ' Builds the checkbox for the option that the user must change the password at next logon.
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.ChangePasswordFirstLoginCheckbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ChangePasswordFirstLoginCheckbox"
        ctrl.Checked = false
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146987, 85, False})
        __BuildControlChangePasswordFirstLoginCheckbox = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control661 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control661() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(" User must change password at next logon<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147072, 68, True})
        __BuildControl__control661 = ctrl
    End Function

    '''<summary>
    '''DisableAccountCheckbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDisableAccountCheckbox() As System.Web.UI.WebControls.CheckBox
        ' Builds the checkbox for disabling the account.
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.DisableAccountCheckbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DisableAccountCheckbox"
        ctrl.Checked = false
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147140, 75, False})
        __BuildControlDisableAccountCheckbox = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control662 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control662() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(" Disable this account<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147215, 49, True})
        __BuildControl__control662 = ctrl
    End Function

    '''<summary>
    '''EnableAccountCheckbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEnableAccountCheckbox() As System.Web.UI.WebControls.CheckBox
        ' Builds the checkbox for enabling the account.
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.EnableAccountCheckbox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableAccountCheckbox"
        ctrl.Checked = false
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147264, 74, False})
        __BuildControlEnableAccountCheckbox = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control663 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control663() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Ends the last checkbox's line and closes the ADActionsDIV div opened in
        ' __BuildControl__control659.
        ctrl = New System.Web.UI.LiteralControl(" Enable this account<br />" & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147338, 56, True})
        __BuildControl__control663 = ctrl
    End Function

    '''<summary>
    '''ADActionsTab control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlADActionsTab() As Telerik.Web.UI.RadPageView
        ' Builds the Active Directory actions page view, with the same absolute styling as
        ' SecurityPage.
        Dim ctrl As Telerik.Web.UI.RadPageView
        ctrl = New Telerik.Web.UI.RadPageView

        Me.ADActionsTab = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ADActionsTab"
        ctrl.Attributes("style") = "position: absolute; background-color: White; z-index: 100;"
        ' Between the opening and closing literals, the children go in as a checkbox followed by
        ' its text, four times over, so each text literal follows the checkbox it describes.
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(__BuildControl__control659())
        parser.AddParsedSubObject(__BuildControlUnlockAccountCheckbox())
        parser.AddParsedSubObject(__BuildControl__control660())
        parser.AddParsedSubObject(__BuildControlChangePasswordFirstLoginCheckbox())
        parser.AddParsedSubObject(__BuildControl__control661())
        parser.AddParsedSubObject(__BuildControlDisableAccountCheckbox())
        parser.AddParsedSubObject(__BuildControl__control662())
        parser.AddParsedSubObject(__BuildControlEnableAccountCheckbox())
        parser.AddParsedSubObject(__BuildControl__control663())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 146326, 1090, False})
        __BuildControlADActionsTab = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control664 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control664() As System.Web.UI.LiteralControl
        ' Markup placed between the Active Directory view and the reset options content.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Active Directory Actions Tab -->  " & vbCrLf & vbCrLf & "        <!-- Beginning of Reset Options Tab -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147416, 119, True})
        __BuildControl__control664 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control665 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control665() As System.Web.UI.LiteralControl
        ' Opens the reset options layout.
        Dim ctrl As System.Web.UI.LiteralControl
        ' Opens the PasswordResetOptionsDiv div, a 645 px fieldset, an inner padded div, a table,
        ' and the table's first row and cell. The literals that follow close these in order, and
        ' the fieldset itself closes in __BuildControl__control672.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "            <div id=""PasswordResetOptionsDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" & vbCrLf & vbCrLf & "                <fieldset style=""width: 645px;"">" & vbCrLf & "                    <legend>Password Reset Script and Privileged Account Credentials</legend>" & vbCrLf & "                    <div style=""padding: 5px;"">" & vbCrLf & "                        Please select the appropriate Password Reset Script, and Privileged Account Credential, in order to perform the password reset." & vbCrLf & "                        <br /><br />" & vbCrLf & "                         <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 150px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147667, 643, True})
        __BuildControl__control665 = ctrl
    End Function

    '''<summary>
    '''Label4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel4() As System.Web.UI.WebControls.Label
        ' Builds the label for the script picker, placed in the first cell of the first row.
        Dim ctrl As System.Web.UI.WebControls.Label
        ctrl = New System.Web.UI.WebControls.Label

        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.Text = "Password Reset Script"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148310, 79, False})
        __BuildControlLabel4 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control666 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control666() As System.Web.UI.LiteralControl
        ' Ends the label cell and opens the cell that holds the Scripts combo.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""height: 25px;"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148389, 137, True})
        __BuildControl__control666 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control668 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control668() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the prompt entry shown at the top of the Scripts combo.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "-- Select Password Reset Script --"
        ' The italic font sets the prompt apart visually from real script names.
        ctrl.Font.Italic = true
        ' Value "0" gives the prompt its own value, distinct from its Text, so code reading the
        ' selected value gets "0" while the prompt is chosen.
        ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148883, 98, False})
        __BuildControl__control668 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control667 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control667(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' Adds exactly one entry, the prompt, to the Scripts collection.
        Dim radcomboboxitem1 As Telerik.Web.UI.RadComboBoxItem
        radcomboboxitem1 = __BuildControl__control668()

        __ctrl.Add(radcomboboxitem1)

    End Sub

    '''<summary>
    '''Scripts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlScripts() As Telerik.Web.UI.RadComboBox
        ' Builds the script picker.
        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox

        ' The field is assigned before the many property settings, so Scripts refers to the
        ' configured instance.
        Me.Scripts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Scripts"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(415, System.Web.UI.WebControls.UnitType.Pixel)
        ' With AutoPostBack true and CausesValidation false, picking a script posts the page back
        ' at once. That postback does not run the page validators, so unfinished fields elsewhere
        ' do not block it.
        ctrl.AutoPostBack = true
        ' MaxHeight of 300 px caps the open list, so longer lists scroll instead of growing.
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = false
        ' The drop-down width equals the 415 px box width, so the open list lines up with the box.
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(415, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NoWrap = true
        ' Contains filtering matches typed text anywhere in an item's text; for example, typing
        ' "reset" keeps items that include it in the middle. AllowCustomText false limits the box
        ' to listed items, and MarkFirstMatch false stops it from highlighting the first match
        ' automatically.
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = false
        ctrl.MarkFirstMatch = false
        ' DataTextField "Description" means items produced by data binding take their text from a
        ' Description field of the bound data.
        ctrl.DataTextField = "Description"
        ' The prompt item is added to Items after every property is set and before the control is
        ' returned.
        __BuildControl__control667(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148526, 565, False})
        __BuildControlScripts = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control669 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control669() As System.Web.UI.LiteralControl
        ' Ends the script row and opens the row and label cell for the privileged account.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                             <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 150px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149091, 183, True})
        __BuildControl__control669 = ctrl
    End Function

    '''<summary>
    '''Label15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel15() As System.Web.UI.WebControls.Label
        ' Builds the label for the privileged account picker.
        Dim ctrl As System.Web.UI.WebControls.Label
        ctrl = New System.Web.UI.WebControls.Label

        Me.Label15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label15"
        ctrl.Text = "Privileged Account"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149274, 77, False})
        __BuildControlLabel15 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control670 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control670() As System.Web.UI.LiteralControl
        ' Closes the label cell and opens the cell for PrivilegedAccounts.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""height: 25px;"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149351, 137, True})
        __BuildControl__control670 = ctrl
    End Function

    '''<summary>
    '''PrivilegedAccounts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPrivilegedAccounts() As Telerik.Web.UI.RadComboBox
        ' Builds the privileged account picker, sized and height-capped like Scripts.
        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox

        Me.PrivilegedAccounts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivilegedAccounts"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(415, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(415, System.Web.UI.WebControls.UnitType.Pixel)
        ' NoWrap keeps long entries on one line. Unlike Scripts, no items are added here, so the
        ' list is empty as created, and AutoPostBack keeps its default of false.
        ctrl.NoWrap = true
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149488, 195, False})
        __BuildControlPrivilegedAccounts = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control671 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control671() As System.Web.UI.LiteralControl
        ' Ends the table and opens a rounded info box holding a borderless table.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        " & vbCrLf & "                        <br />" & vbCrLf & "                        <div class=""roundbox"">              " & vbCrLf & "                            <div class=""boxcontenttext"">" & vbCrLf & "                                <table style=""border: 0px; padding: 6px 10px 6px 10px;"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149683, 493, True})
        __BuildControl__control671 = ctrl
    End Function

    '''<summary>
    '''AlertImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAlertImage() As System.Web.UI.WebControls.Image
        ' Builds the small warning icon shown at the start of the info box.
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image

        Me.AlertImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AlertImage"
        ' The "~/" prefix is resolved against the application root when the URL is rendered, so
        ' the path holds from any folder depth.
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom aligns the bottom of the image with the bottom of the text line beside it.
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150176, 103, False})
        __BuildControlAlertImage = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control672 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control672() As System.Web.UI.LiteralControl
        ' Closes the icon cell and writes the two info rows. It then closes the info box and the
        ' first fieldset and opens the "Password Reset Schedule" fieldset.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                        <td style=""vertical-align: top;width: 5px;"">&nbsp;-&nbsp;</td>" & vbCrLf & "                                        <td style=""vertical-align: top; color: #000000;"">Not all Reset Scripts require a Privileged Account. See KB Article in menu Help -> User Manual.</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""vertical-align: top;""></td>" & vbCrLf & "                                        <td style=""vertical-align: top;width: 5px;"">&nbsp;-&nbsp;</td>" & vbCrLf & "                                        <td style=""vertical-align: top; color: #000000;"">Active Directory Accounts do not require you to select a Reset Script.</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            </div>" & vbCrLf & "                        </div>                        " & vbCrLf & "                    </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "                               " & vbCrLf & "                <fieldset style=""width: 645px; margin-top: 10px;"">" & vbCrLf & "                    <legend>Password Reset Schedule</legend>" & vbCrLf & "                    <div style=""padding: 5px;"">" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150279, 1207, True})
        __BuildControl__control672 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control673 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control673() As System.Web.UI.LiteralControl
        ' Whitespace only: a line break and indentation placed ahead of the schedule checkbox.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151542, 30, True})
        __BuildControl__control673 = ctrl
    End Function

    '''<summary>
    '''EnablePasswordResetSchedule control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEnablePasswordResetSchedule() As System.Web.UI.WebControls.CheckBox
        ' Builds the checkbox that turns the reset schedule on.
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox

        ' The field is set first so EnablePasswordResetSchedule is the same object that gets
        ' configured and returned.
        Me.EnablePasswordResetSchedule = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnablePasswordResetSchedule"
        ' With AutoPostBack false, ticking the box does not post back; its state travels with the
        ' next postback.
        ctrl.AutoPostBack = false
        ' Float left keeps the checkbox on the same line as the sentence that follows it.
        ctrl.Attributes("Style") = "float: left;"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151572, 106, False})
        __BuildControlEnablePasswordResetSchedule = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control674 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control674() As System.Web.UI.LiteralControl
        ' Holds the sentence and container divs placed after the schedule checkbox.
        Dim ctrl As System.Web.UI.LiteralControl
        ' The inner div's 27 px left padding indents the hour picker and its label under the
        ' sentence. Both divs stay open at the end of this literal.
        ctrl = New System.Web.UI.LiteralControl("&nbsp;When this Password expires, Auto-Generate a new one and perform any reset tasks at the time of:" & vbCrLf & "                        <div>" & vbCrLf & "                            <div style=""padding-left: 27px; padding-top: 3px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151678, 247, True})
        __BuildControl__control674 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control676 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control676() As Telerik.Web.UI.RadComboBoxItem
        ' Hour entry "00", added first by __BuildControl__control675, so Items(0) holds "00".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 152159, 48, False})
        __BuildControl__control676 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control677 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control677() As Telerik.Web.UI.RadComboBoxItem
        ' Hour entry "01", at Items(1).
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "01"
        ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 152249, 48, False})
        __BuildControl__control677 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control678 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control678() As Telerik.Web.UI.RadComboBoxItem
        ' Hour entry "02", at Items(2). The remaining 21 hour entries, "03" to "23", come from
        ' their own builders.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "02"
        ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 152339, 48, False})
        __BuildControl__control678 = ctrl
    End Function


End Class
End Namespace
