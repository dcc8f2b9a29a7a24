Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''Control __control372.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control372() As Global.System.Web.UI.LiteralControl
        ' Returns markup that closes the table cell holding the copy control and opens the next
        ' top-aligned cell. The password div builder adds the visibility button into that cell
        ' straight after this literal.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        ' Hands the finished control to the page's trace data before it is returned. Every literal
        ' builder in this file passes True as the last element, while every server control and
        ' container div passes False.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95364, 188, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        ' Builds the image button that sits beside the password box. An ImageButton submits the
        ' form when clicked, so each click is a postback.
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ' The page field is assigned before any property is set. Page code that uses
        ' GenericField5VisibilityButton therefore works with the same instance that gets added to
        ' the password div.
        GenericField5VisibilityButton = __ctrl
        ' The page's stylesheet skin is applied first, so the explicit settings below overwrite
        ' any skin values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        ' Uses the same tab index, 101, as the generate button. Browsers order elements with equal
        ' tabindex by their position in the markup, so focus reaches the visibility button first
        ' and the generate button second.
        __ctrl.TabIndex = CType(101, Short)
        ' Turning validation off lets the click post back without running the page's validators. A
        ' required field left empty elsewhere does not block the click.
        __ctrl.CausesValidation = false
        ' The margins shift the button 2px down and 4px away from the content of the preceding
        ' cell.
        __ctrl.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95552, 229, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control373.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control373() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Returns markup placed between the two image buttons. A non-breaking space ends the
        ' visibility button's cell, then a new top-aligned cell opens for the generate button.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95781, 140, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5GeneratePasswordButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        ' Builds the second image button beside the password box, set up the same way as the
        ' visibility button except for its image, tooltip and margin.
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ' The field is set before configuration for the same reason as the visibility button: page
        ' code reaches this instance through GenericField5GeneratePasswordButton.
        GenericField5GeneratePasswordButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        ' Shares tab index 101 with the visibility button. Because this button comes later in the
        ' markup, it receives focus after the visibility button.
        __ctrl.TabIndex = CType(101, Short)
        ' Clicking posts back without running the page's validators.
        __ctrl.CausesValidation = false
        __ctrl.Attributes("Style") = "margin-left: 5px;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95921, 225, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control374.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control374() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the generate button's cell and row, then two levels of nested table with their
        ' enclosing cell and row. The password div adds this literal last, so its markup is
        ' balanced only if these tags pair with table tags opened by earlier children.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96146, 282, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5PasswordDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the container that groups the field 5 password box with its copy, visibility and
        ' generate controls, laid out in table cells supplied by the literals between them.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        GenericField5PasswordDiv = __ctrl
        __ctrl.ID = "GenericField5PasswordDiv"

        ' Children are added through IParserAccessor, the same route the page parser uses. Each
        ' control lands in the div's Controls collection in call order and renders in that order.
        Dim __parser1 As System.Web.UI.IParserAccessor = __ctrl

        ' Each builder call below creates a new control. Builders for named controls also store
        ' the instance in its page field, so those fields stay unset until this method runs.
        __parser1.AddParsedSubObject(Me.__BuildControl__control370)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5Password)

        __parser1.AddParsedSubObject(Me.__BuildControl__control371)

        __parser1.AddParsedSubObject(Me.__BuildControlCopyClipboard7)

        ' From here on, literals and buttons alternate. Each literal closes the previous cell and
        ' opens the next one, which keeps the copy control, visibility button and generate button
        ' in separate, side-by-side cells.
        __parser1.AddParsedSubObject(Me.__BuildControl__control372)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5VisibilityButton)

        __parser1.AddParsedSubObject(Me.__BuildControl__control373)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5GeneratePasswordButton)

        ' Order matters here. Moving a call would either put a control in the wrong cell or leave
        ' the closing tags in this final literal without their opening tags.
        __parser1.AddParsedSubObject(Me.__BuildControl__control374)

        ' Records the finished div in the trace data only after all nine children have been added.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94287, 2147, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control375.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control375() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Returns blank lines plus an HTML comment marking the select-list section. The comment is
        ' sent to the browser as is.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96434, 88, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control376.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control376() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96570, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5Select control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Select() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the drop-down used as field 5's select-list input. No items are added here, so
        ' the list starts empty unless other page code fills it.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        GenericField5Select = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Select"
        ' Metro is a Telerik skin name. It is a separate mechanism from the ASP.NET stylesheet
        ' skin applied on the line above.
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = false
        ' The width is 414px, slightly wider than the 410px radio list and the 410px field 6 text
        ' box built in this file.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Caps the opened drop-down at 220px tall. Longer lists scroll inside that height instead
        ' of growing the page.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Contains filtering keeps items whose text includes the typed characters anywhere. For
        ' example, typing "min" keeps an item named "Administrator", which a starts-with filter
        ' would drop.
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ' With custom text off, the box accepts only a value that matches a list item. Free typing
        ' cannot create a new value.
        __ctrl.AllowCustomText = false
        ' Typing does not auto-select or highlight the first matching item. The user has to pick
        ' an item explicitly.
        __ctrl.MarkFirstMatch = false
        ' This line and the next two name client-side JavaScript functions. Functions with exactly
        ' these names must exist in the rendered page, or the browser raises a script error when
        ' the focus, items-requested or drop-down-closing event fires.
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96604, 455, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control377.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control377() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97059, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5SelectDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Wraps the select drop-down in its own div so the select section is a single server
        ' control with an ID.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        GenericField5SelectDiv = __ctrl
        __ctrl.ID = "GenericField5SelectDiv"

        ' Adds indentation, the combo box, then trailing indentation. Only the middle child
        ' renders a visible control.
        Dim __parser1 As System.Web.UI.IParserAccessor = __ctrl

        __parser1.AddParsedSubObject(Me.__BuildControl__control376)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5Select)

        __parser1.AddParsedSubObject(Me.__BuildControl__control377)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96522, 573, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control378.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control378() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Returns blank lines plus an HTML comment that marks the start of the radio-buttons
        ' section.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97095, 90, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control379.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control379() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97232, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5Radio control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the radio list used as field 5's radio-button input. No items are set here.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        GenericField5Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Radio"
        ' Horizontal direction with Flow layout renders the options side by side inside span
        ' elements rather than a table, so they can wrap within the 410px width.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97266, 177, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control380.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control380() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97443, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5RadioDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Wraps the radio list in its own div. It follows the same three-child pattern as the
        ' select and text divs.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        GenericField5RadioDiv = __ctrl
        __ctrl.ID = "GenericField5RadioDiv"

        Dim __parser1 As System.Web.UI.IParserAccessor = __ctrl

        __parser1.AddParsedSubObject(Me.__BuildControl__control379)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5Radio)

        __parser1.AddParsedSubObject(Me.__BuildControl__control380)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97185, 294, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control381.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control381() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Returns blank lines plus an HTML comment that marks the start of the date-picker
        ' section.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97479, 88, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control382.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control382() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97635, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control383.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control383(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        ' This builder does not create a control. It receives the picker's existing DateInput
        ' child and only gives it a fixed ID, so it must be called after the picker has been
        ' constructed.
        __ctrl.ID = "GenericField5DateDateInput"
    End Sub

    '''<summary>
    '''GenericField5Date control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Date() As Global.Telerik.Web.UI.RadDatePicker
        ' Builds the Telerik date picker used as field 5's date input.
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker

        __ctrl = New Global.Telerik.Web.UI.RadDatePicker

        GenericField5Date = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Date"
        ' The picker is cast to IAttributeAccessor so the vertical-align style is stored as a
        ' plain attribute on the picker itself.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' The 440px width matches the width: 440px style on the enclosing date div, so the picker
        ' fills the div exactly.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        ' Passes the inner input to be configured in place. Nothing is added to the control tree
        ' here because the picker already owns that input.
        Me.__BuildControl__control383(__ctrl.DateInput)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97669, 286, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control384.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control384() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97955, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5DateDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Wraps the date picker in a div. Unlike the other section divs, this one carries an
        ' explicit width.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        GenericField5DateDiv = __ctrl
        __ctrl.ID = "GenericField5DateDiv"
        ' The 440px width lets the div hold the 440px picker without overflowing.
        __ctrl.Attributes("style") = "width: 440px;"

        Dim __parser1 As System.Web.UI.IParserAccessor = __ctrl

        __parser1.AddParsedSubObject(Me.__BuildControl__control382)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5Date)

        __parser1.AddParsedSubObject(Me.__BuildControl__control384)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97567, 424, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control385.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control385() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes field 5's value cell, its row and the outer table. This is the last literal added
        ' to the field 5 block.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97991, 98, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5Div control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the whole field 5 block in order: label and required marker, then six input areas
        ' (text, free text, password, select, radio, date), each in its own div. The literals
        ' between them carry the table markup and section comments.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        GenericField5Div = __ctrl
        __ctrl.ID = "GenericField5Div"
        ' The 5px bottom padding separates this field block from the field 6 block rendered after
        ' it.
        __ctrl.Attributes("style") = "padding-bottom: 5px;"

        Dim __parser1 As System.Web.UI.IParserAccessor = __ctrl

        ' All six input divs are built and added on every call. Nothing here picks one, so any
        ' choice among them has to be made on the returned tree afterwards.
        __parser1.AddParsedSubObject(Me.__BuildControl__control361)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5Label)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5_Required)

        __parser1.AddParsedSubObject(Me.__BuildControl__control363)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5TextDiv)

        __parser1.AddParsedSubObject(Me.__BuildControl__control366)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5FreeTextDiv)

        __parser1.AddParsedSubObject(Me.__BuildControl__control369)

        ' The password div is built at this point, so its nested table and buttons sit between the
        ' free-text and select sections in the rendered output.
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5PasswordDiv)

        __parser1.AddParsedSubObject(Me.__BuildControl__control375)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5SelectDiv)

        __parser1.AddParsedSubObject(Me.__BuildControl__control378)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5RadioDiv)

        __parser1.AddParsedSubObject(Me.__BuildControl__control381)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5DateDiv)

        ' Added last so that its closing tags end field 5's table after every input div.
        __parser1.AddParsedSubObject(Me.__BuildControl__control385)

        ' The whole field 5 block, with all its nested children, is recorded in the trace data in
        ' one call.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92996, 5099, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control386.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control386() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Returns only blank lines and indentation, separating the field 5 block from what
        ' follows.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98095, 16, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control387.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control387() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens field 6's layout: a 645px table whose first, top-aligned 140px cell holds a
        ' fixed-width div for the label and required marker. That leaves about 505px for the value
        ' column.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98182, 272, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField6Label control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Label() As Global.System.Web.UI.WebControls.Label
        ' Builds the caption for field 6.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        GenericField6Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Label"
        ' The caption is fixed text here. Page code holding GenericField6Label can replace it
        ' after the tree is built.
        __ctrl.Text = "Generic Field 6"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98454, 85, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control388.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control388() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' A single asterisk, placed inside the required-marker span.
        __ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98610, 1, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField6_Required control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' A span with the requiredField CSS class that wraps the asterisk literal. Because it is a
        ' server control with its own ID and field, the marker can be hidden or shown
        ' independently of the label.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        GenericField6_Required = __ctrl
        __ctrl.ID = "GenericField6_Required"
        __ctrl.Attributes("class") = "requiredField"

        Dim __parser1 As System.Web.UI.IParserAccessor = __ctrl

        ' The asterisk is the span's only child, so hiding the span hides the marker completely.
        __parser1.AddParsedSubObject(Me.__BuildControl__control388)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98539, 79, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control389.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control389() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the label div and the first cell, opens the top-aligned value cell, and marks the
        ' start of the text-field section with an HTML comment.
        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98618, 175, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control390.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control390() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98839, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField6 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the plain text box for field 6. No text mode, length limit or validator is set
        ' here, so it renders as a default single-line input.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        GenericField6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6"
        ' The width is 410px, the same as field 5's radio list and a few pixels narrower than the
        ' 414px drop-down.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98873, 75, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control391.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control391() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98948, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField6TextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Wraps field 6's text box in its own div, using the same indentation, control,
        ' indentation pattern as field 5's sections.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        GenericField6TextDiv = __ctrl
        __ctrl.ID = "GenericField6TextDiv"

        Dim __parser1 As System.Web.UI.IParserAccessor = __ctrl

        ' Indentation literals around the text box affect only the whitespace in the output; the
        ' text box is the only visible child.
        __parser1.AddParsedSubObject(Me.__BuildControl__control390)

        __parser1.AddParsedSubObject(Me.__BuildControlGenericField6)

        __parser1.AddParsedSubObject(Me.__BuildControl__control391)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98793, 191, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control392.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control392() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Returns blank lines plus an HTML comment that marks the start of field 6's free-text
        ' section.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98984, 86, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __control393.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control393() As Global.System.Web.UI.LiteralControl
        ' An indentation-only literal with the same content as the other leading-whitespace
        ' literals in this file, returned as its own control.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99120, 34, True})
        Return __ctrl
    End Function


End Class
End Namespace
