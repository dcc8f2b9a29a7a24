Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        ' Registers the literal with the page's trace data before returning it. Every builder here
        ' ends with this call, always passing the control first and Nothing second. The trailing
        ' flag is True for each LiteralControl and False for each server control.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87405, 34, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control331(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        ' Only the nested date input's ID is set here. The caller passes in the picker's own
        ' DateInput child, so this gives that inner input a fixed ID within the picker.
        __ctrl.ID = "GenericField3DateDateInput"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim datePicker As New Global.Telerik.Web.UI.RadDatePicker()
        ' The page member is assigned before any property is set, so GenericField3Date refers to
        ' the same instance that is configured below and returned.
        Me.GenericField3Date = datePicker
        ' ApplyStyleSheetSkin runs before the explicit settings, so a stylesheet-theme skin is
        ' applied first and the ID, width and skin set below take precedence over it.
        datePicker.ApplyStyleSheetSkin(Me)
        datePicker.ID = "GenericField3Date"
        ' Written through IAttributeAccessor, the style becomes a plain rendered attribute rather
        ' than going through the typed Style properties.
        CType(datePicker, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' 440 pixels matches the width: 440px set on GenericField3DateDiv, so the picker fills its
        ' wrapper exactly.
        datePicker.Width = New Global.System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        datePicker.Skin = "Metro"
        ' This must come after the picker is created, because it reaches into the picker's
        ' DateInput property. It runs after the picker's own settings and before the trace
        ' registration.
        Me.__BuildControl__control331(datePicker.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {datePicker, Nothing, 87439, 286, False})
        Return datePicker
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87725, 30, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Wraps the date picker in its own div with an ID, the same pattern the text, free-text
        ' and password inputs use.
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField3DateDiv = div
        div.ID = "GenericField3DateDiv"
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
        ' Children are appended through IParserAccessor in render order: leading whitespace, then
        ' the picker, then trailing whitespace. Swapping these calls changes the emitted HTML
        ' order.
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(Me.__BuildControl__control330())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3Date())
        parser.AddParsedSubObject(Me.__BuildControl__control332())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 87337, 424, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As Global.System.Web.UI.LiteralControl
        ' Closes a cell, a row and a table in a single literal. These tags are not opened within
        ' this string, so the markup they match comes from earlier content of GenericField3Div;
        ' removing or moving this literal leaves the HTML unbalanced.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87761, 98, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Stores the container in GenericField3Div before building its children, so the page
        ' member points at the populated div once this returns.
        Me.GenericField3Div = div
        div.ID = "GenericField3Div"
        ' The 5px bottom padding separates this field block from the next one, which starts after
        ' the blank-line literal built below.
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        ' The sixteen children below render in exactly this order. Markup literals alternate with
        ' the label, the required marker and the per-kind input wrappers.
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(Me.__BuildControl__control309())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3Label())
        ' The required marker comes right after the label and before the literal that leads into
        ' the input area, so it renders next to the label text.
        parser.AddParsedSubObject(Me.__BuildControlGenericField3_Required())
        parser.AddParsedSubObject(Me.__BuildControl__control311())
        ' Each input kind (text, free text, password, select, radio and date) is built as its own
        ' div with an ID, and all of them are added to the container here.
        parser.AddParsedSubObject(Me.__BuildControlGenericField3TextDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control314())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3FreeTextDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control317())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3PasswordDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control323())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3SelectDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control326())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3RadioDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control329())
        ' The date wrapper is the last input container. It is followed only by the literal that
        ' closes the layout table.
        parser.AddParsedSubObject(Me.__BuildControlGenericField3DateDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control333())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 82766, 5099, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As Global.System.Web.UI.LiteralControl
        ' Holds two line breaks and indentation only. It sits between the Generic Field 3 and
        ' Generic Field 4 blocks in the rendered source.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87865, 16, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As Global.System.Web.UI.LiteralControl
        ' Opens a 645px-wide layout table, a top-aligned 140px label cell and a 140px div. The div
        ' and cell are closed by the literal that follows the required-field marker, while the row
        ' and table stay open for the input cell.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87952, 272, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Label() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        ' Assigned to GenericField4Label before the text is set, so page code that changes the
        ' label works on this instance.
        Me.GenericField4Label = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "GenericField4Label"
        ' The label text is fixed here. It renders inside the 140px label div, ahead of the
        ' required marker.
        label.Text = "Generic Field 4"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 88224, 85, False})
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As Global.System.Web.UI.LiteralControl
        ' The asterisk is the only content of the required marker span.
        Dim literal As New Global.System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88380, 1, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The span gets an ID and a requiredField class, so the marker can be styled through that
        ' class and reached as its own control.
        Dim span As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField4_Required = span
        span.ID = "GenericField4_Required"
        CType(span, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As Global.System.Web.UI.IParserAccessor = span
        ' The span holds a single child, the "*" literal built above.
        parser.AddParsedSubObject(Me.__BuildControl__control336())
        Me.__PageInspector_SetTraceData(New Object() {span, Nothing, 88309, 79, False})
        Return span
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As Global.System.Web.UI.LiteralControl
        ' Closes the 140px div and label cell opened by the table literal, then opens the
        ' top-aligned input cell. The HTML comment is sent to the browser as plain markup.
        Dim literal As New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88388, 175, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88609, 34, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField4 = textBox
        ' As with the other controls, the skin is applied before the ID and width so that the
        ' explicit 410px width wins over any theme value.
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField4"
        ' The single-line text box is 410px wide, the same width as the password box built further
        ' down.
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 88643, 75, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88718, 30, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Wraps the single-line text box so it can be addressed as one element by its ID.
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4TextDiv = div
        div.ID = "GenericField4TextDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        ' Whitespace, the text box, whitespace: the same three-part order used by every input
        ' wrapper in this class.
        parser.AddParsedSubObject(Me.__BuildControl__control338())
        parser.AddParsedSubObject(Me.__BuildControlGenericField4())
        parser.AddParsedSubObject(Me.__BuildControl__control339())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 88563, 191, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As Global.System.Web.UI.LiteralControl
        ' Blank lines plus the Free Text Field HTML comment, placed between the text wrapper and
        ' the free-text wrapper.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88754, 86, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control341() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88890, 34, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField4FreeText = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField4FreeText"
        ' 408px is 2 pixels narrower than the single-line box. Height is set as an explicit 75px.
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(408.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Height = New Global.System.Web.UI.WebControls.Unit(75.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With MultiLine mode the TextBox renders as a textarea. Rows sets its rows attribute to
        ' 5, while Height adds a CSS height of 75px.
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        textBox.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 88924, 127, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control342() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89051, 30, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The free-text wrapper follows the same ID-plus-three-children pattern as the text
        ' wrapper.
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4FreeTextDiv = div
        div.ID = "GenericField4FreeTextDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(Me.__BuildControl__control341())
        parser.AddParsedSubObject(Me.__BuildControlGenericField4FreeText())
        parser.AddParsedSubObject(Me.__BuildControl__control342())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 88840, 247, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control343() As Global.System.Web.UI.LiteralControl
        ' Blank lines plus the Password Field HTML comment, preceding the password wrapper.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89087, 85, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As Global.System.Web.UI.LiteralControl
        ' Opens a borderless table whose first cell, 290px wide, holds the password box. The
        ' remaining cells for the buttons are opened by the next literal.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89222, 240, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Password() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField4Password = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField4Password"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' In Password mode ASP.NET does not write the Text value back into the rendered value
        ' attribute, so the box renders empty after a postback unless other code fills it.
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ' The floatLeft class is applied through CssClass, so it is merged with any class a theme
        ' skin sets.
        textBox.CssClass = "floatLeft"
        textBox.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        ' Autocomplete is turned off twice: once through the typed AutoCompleteType property and
        ' once as a raw autocomplete attribute.
        CType(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 89462, 171, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control345() As Global.System.Web.UI.LiteralControl
        ' Closes the password cell and opens a second cell holding a nested table. That table has
        ' top-aligned cells, one each for the clipboard div, the visibility button and the
        ' generate button.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89633, 372, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard6 = div
        ' The class attribute is set before the ID. Both end up on the same rendered div, so this
        ' order does not change the output.
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        div.ID = "CopyClipboard6"
        ' passwordvalue and clipValue both start empty here, so the div carries no password text
        ' when it is first built.
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
        ' The value holds the password box's ID, a ¿ separator and a second segment. Splitting on
        ' ¿ therefore yields the ID as the first element, and always at least two parts.
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField4Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 90005, 244, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As Global.System.Web.UI.LiteralControl
        ' Ends the clipboard cell and opens the next top-aligned cell, which will hold the
        ' visibility button.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90249, 188, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim button As New Global.System.Web.UI.WebControls.ImageButton()
        Me.GenericField4VisibilityButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenericField4VisibilityButton"
        ' The image path is application-relative, so the tilde is resolved against the site root
        ' when the button renders.
        button.ImageUrl = "~/images/zoomin.png"
        button.ToolTip = "Click to toggle password visibility"
        ' The visibility and generate buttons share TabIndex 101. Between themselves, the browser
        ' orders them by their position in the document.
        button.TabIndex = 101S
        ' CausesValidation False lets this button post back without running page validators, so a
        ' blank required field does not block the click.
        button.CausesValidation = False
        ' The style is written as a raw attribute, and its margins align the icon with the
        ' clipboard div, which uses margin-left 4px and margin-top 2px.
        CType(button, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 90437, 229, False})
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control347() As Global.System.Web.UI.LiteralControl
        ' Puts a non-breaking space after the visibility button, closes its cell and opens the
        ' cell for the generate button.
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90666, 140, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim button As New Global.System.Web.UI.WebControls.ImageButton()
        Me.GenericField4GeneratePasswordButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenericField4GeneratePasswordButton"
        button.ImageUrl = "~/images/generatepassword.png"
        button.ToolTip = "Click to generate a new password"
        button.TabIndex = 101S
        ' Like the visibility button, this one skips validation on postback, so generating a value
        ' is not blocked by other empty required fields.
        button.CausesValidation = False
        CType(button, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 90806, 225, False})
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As Global.System.Web.UI.LiteralControl
        ' Adds a non-breaking space, then closes the nested button table, its enclosing cell, the
        ' row and the outer password table. These closing tags match the ones opened by the two
        ' earlier password-layout literals.
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91031, 282, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the whole password row inside one div with an ID, so the box and its three
        ' helpers can be addressed together.
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4PasswordDiv = div
        div.ID = "GenericField4PasswordDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        ' The order of the nine children is significant. The table-opening literal must come first
        ' and the table-closing literal last, with each button preceded by the literal that opens
        ' its cell.
        parser.AddParsedSubObject(Me.__BuildControl__control344())
        parser.AddParsedSubObject(Me.__BuildControlGenericField4Password())
        parser.AddParsedSubObject(Me.__BuildControl__control345())
        ' The clipboard div is the first helper, placed in the first cell of the nested table.
        parser.AddParsedSubObject(Me.__BuildControlCopyClipboard6())
        parser.AddParsedSubObject(Me.__BuildControl__control346())
        parser.AddParsedSubObject(Me.__BuildControlGenericField4VisibilityButton())
        parser.AddParsedSubObject(Me.__BuildControl__control347())
        ' The generate button is the last control in the row. Only the closing literal follows it.
        parser.AddParsedSubObject(Me.__BuildControlGenericField4GeneratePasswordButton())
        parser.AddParsedSubObject(Me.__BuildControl__control348())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 89172, 2147, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control349() As Global.System.Web.UI.LiteralControl
        ' Blank lines plus the Select List Field HTML comment, placed after the password wrapper.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91319, 88, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control350() As Global.System.Web.UI.LiteralControl
        ' Holds a line break and indentation only, the same whitespace used as the leading child
        ' of the other input wrappers.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91455, 34, True})
        Return literal
    End Function
End Class
End Namespace
