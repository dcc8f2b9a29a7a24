Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the server-side control tree for the password-entry area of the edit-password page,
    ''' plus the confirm-password row and the hidden password-strength row that follows. Each
    ''' `__BuildControl...` function creates one control, stores named ones in the page's matching
    ''' field, sets its properties and HTML attributes, and returns it. The container builders
    ''' (`__BuildControlPasswordDiv`, `__BuildControlPwnedTD`, `__BuildControlConfirmPasswordDiv`,
    ''' `__BuildControlBadPasswordDiv`) call their child builders in a fixed sequence and add each
    ''' result through `IParserAccessor.AddParsedSubObject`. Because the `LiteralControl` fragments
    ''' open and close table and div tags that wrap the neighbouring server controls, the rendered
    ''' HTML is well formed only when the children are added in exactly this order. Every builder
    ''' ends by passing the new control to `__PageInspector_SetTraceData`; the flag in that array is
    ''' True for literal fragments and False for the other controls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As TextBox
        ' The new box is stored in the page's `Password` field before it is configured, so page
        ' code that reads that field sees this same instance.
        Dim ctrl As TextBox = New TextBox()
        Me.Password = ctrl
        ' The stylesheet skin is applied first, so the properties set below override any skin
        ' values for this control.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ' Turning autocomplete off needs both lines: the `AutoCompleteType` property, and the raw
        ' `autocomplete="off"` attribute written directly into the rendered input tag.
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' `onkeyup` has no matching `TextBox` property, so it goes through `IAttributeAccessor`.
        ' It makes the browser call `BeginPasswordCheckCompliance()` each time a key is released
        ' in the field.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "BeginPasswordCheckCompliance();")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 126782, 200, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control540() As LiteralControl
        ' Closes the table cell that holds the password box and opens a nested single-row table.
        ' The clipboard, visibility, generate, spell, pwned and check buttons each sit in their
        ' own cell of that table, and `__BuildControl__control547` closes the table.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 126982, 222, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard() As HtmlGenericControl
        ' Renders as a plain div, not a button, so it has no server click event. The page reaches
        ' it only through the `CopyClipboard` field.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.CopyClipboard = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard"
        ' `passwordvalue` and `clipValue` start empty; `commandargument` holds "Password", a '¿'
        ' separator and a second segment. These are custom attributes that only client script can
        ' read.
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 3px; margin-top: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 127204, 230, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control541() As LiteralControl
        ' Ends the clipboard cell and opens the cell for the visibility toggle.
        Dim ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                            <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 127434, 39, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVisibilityButton() As ImageButton
        ' `ImageButton` posts back when clicked. With `CausesValidation` False the postback skips
        ' page validators, so the button works even while the required fields are empty.
        Dim ctrl As ImageButton = New ImageButton()
        Me.VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VisibilityButton"
        ' The "~/" prefix makes the image path relative to the application root rather than the
        ' site root.
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.AlternateText = ""
        ' Writes an empty `value` attribute onto the rendered image input.
        CType(ctrl, IAttributeAccessor).SetAttribute("value", "")
        ' All five image buttons share `TabIndex` 101, so among themselves the browser tabs
        ' through them in document order.
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 127473, 242, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control542() As LiteralControl
        ' The non-breaking space gives a fixed gap between the visibility and generate-password
        ' buttons.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & "                            <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 127715, 45, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePasswordButton() As ImageButton
        ' Same pattern as the visibility button, plus a client-side handler.
        Dim ctrl As ImageButton = New ImageButton()
        Me.GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.AlternateText = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("value", "")
        ctrl.TabIndex = 101S
        ' `OnClientClick` runs `resetClipboardcounter()` in the browser before the postback
        ' starts.
        ctrl.OnClientClick = "resetClipboardcounter();"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 127760, 296, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control543() As LiteralControl
        ' Closes the generate-password cell and opens the spell-button cell.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & "                            <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128056, 45, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSpellButton() As ImageButton
        ' Same pattern as the other image buttons, with no client script attached.
        Dim ctrl As ImageButton = New ImageButton()
        Me.SpellButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpellButton"
        ctrl.ImageUrl = "~/images/spell.png"
        ctrl.ToolTip = "Click to spell out the password"
        ctrl.AlternateText = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("value", "")
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128101, 232, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control544() As LiteralControl
        ' This fragment closes the spell cell but opens no new `<td>`. The next child, the
        ' `PwnedTD` `HtmlTableCell`, renders its own `<td>` and `</td>` tags.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128333, 41, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckPwnedButton() As ImageButton
        ' Lives inside `PwnedTD` rather than directly in the table row.
        Dim ctrl As ImageButton = New ImageButton()
        Me.CheckPwnedButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CheckPwnedButton"
        ctrl.ImageUrl = "~/images/pwned.png"
        ctrl.ToolTip = "Confirm Have I Been Pwned Status"
        ctrl.AlternateText = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("value", "")
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        ' `checkHaveIBeenPwned()` runs in the browser before the postback; `CausesValidation`
        ' False still skips server validators.
        ctrl.OnClientClick = "checkHaveIBeenPwned();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128421, 260, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control545() As LiteralControl
        ' Trailing space rendered inside `PwnedTD`, after the pwned button.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128681, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPwnedTD() As HtmlTableCell
        ' Built as a server-side `HtmlTableCell` so that page code can reach the whole cell
        ' through `PwnedTD`. If `Visible` is set to False on the server, the cell renders nothing,
        ' including its own td tags. The surrounding literals still balance, so the table stays
        ' well formed without the pwned button.
        Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
        Me.PwnedTD = ctrl
        ctrl.ID = "PwnedTD"
        ctrl.Visible = True
        Dim parser As IParserAccessor = ctrl
        ' The button is built and added before the spacer, so it renders first inside the cell.
        parser.AddParsedSubObject(Me.__BuildControlCheckPwnedButton())
        parser.AddParsedSubObject(Me.__BuildControl__control545())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128374, 318, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control546() As LiteralControl
        ' Opens the cell for the check-password button, directly after `PwnedTD` closes its own
        ' cell.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128692, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckPasswordButton() As ImageButton
        ' Last button in the row; it shares the `TabIndex` and no-validation settings of the
        ' others.
        Dim ctrl As ImageButton = New ImageButton()
        Me.CheckPasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CheckPasswordButton"
        ctrl.ImageUrl = "~/images/red-heartbeat-16.png"
        ctrl.ToolTip = "Validate the password matches"
        ctrl.AlternateText = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("value", "")
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        ' `ShowHeartbeatAnimation()` is called in the browser when the button is clicked, before
        ' the page posts back.
        ctrl.OnClientClick = "ShowHeartbeatAnimation();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 128726, 274, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control547() As LiteralControl
        ' Closes the check-button cell, the nested row and table, and then the outer cell, row and
        ' table. These tags balance the ones opened by `__BuildControl__control540` and by the
        ' fragments added before the password box.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;</td>                            " & vbCrLf & "                        </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129000, 198, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordDiv() As HtmlGenericControl
        ' Outer container for the password row. Its fixed 30px height matches
        ' `ConfirmPasswordDiv`, so the two rows line up.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PasswordDiv = ctrl
        ctrl.ID = "PasswordDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = ctrl
        ' Children must keep this order. The label and required marker come first, then the text
        ' box, then alternating literal fragments and buttons. For example, moving
        ' `__BuildControlPwnedTD` ahead of `__BuildControl__control544` would nest the pwned cell
        ' inside the still-open spell cell.
        parser.AddParsedSubObject(Me.__BuildControl__control537())
        parser.AddParsedSubObject(Me.__BuildControlLabel17())
        parser.AddParsedSubObject(Me.__BuildControlPassword_Required())
        parser.AddParsedSubObject(Me.__BuildControl__control539())
        parser.AddParsedSubObject(Me.__BuildControlPassword())
        parser.AddParsedSubObject(Me.__BuildControl__control540())
        parser.AddParsedSubObject(Me.__BuildControlCopyClipboard())
        parser.AddParsedSubObject(Me.__BuildControl__control541())
        parser.AddParsedSubObject(Me.__BuildControlVisibilityButton())
        parser.AddParsedSubObject(Me.__BuildControl__control542())
        parser.AddParsedSubObject(Me.__BuildControlGeneratePasswordButton())
        parser.AddParsedSubObject(Me.__BuildControl__control543())
        parser.AddParsedSubObject(Me.__BuildControlSpellButton())
        parser.AddParsedSubObject(Me.__BuildControl__control544())
        parser.AddParsedSubObject(Me.__BuildControlPwnedTD())
        parser.AddParsedSubObject(Me.__BuildControl__control546())
        parser.AddParsedSubObject(Me.__BuildControlCheckPasswordButton())
        parser.AddParsedSubObject(Me.__BuildControl__control547())
        ' The container is traced after all its children have been built and added.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 126291, 2913, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control548() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129204, 16, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control549() As LiteralControl
        ' Opens the 140px label column for the confirm row, the same width as the strength row's
        ' label column.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129286, 58, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel20() As Label
        ' Caption for the confirm field; the page's `Label20` field keeps a reference to it.
        Dim ctrl As Label = New Label()
        Me.Label20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label20"
        ctrl.Text = "Confirm Password"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129344, 75, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control550() As LiteralControl
        ' The asterisk text placed inside the `requiredField` span.
        Dim ctrl As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129492, 1, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlConfirmPassword_Required() As HtmlGenericControl
        ' Server-side span, so the page can reach the required-field marker through
        ' `ConfirmPassword_Required`, for example to hide it.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.ConfirmPassword_Required = ctrl
        ctrl.ID = "ConfirmPassword_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control550())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129419, 81, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control551() As LiteralControl
        ' Closes the label column and opens the floated column that holds the confirm box.
        Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129500, 50, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlConfirmPassword() As TextBox
        ' Stored in `ConfirmPassword` for page code. Unlike the password box, it gets no
        ' `floatLeft` class and no `onkeyup` handler, so typing here triggers no compliance
        ' script.
        Dim ctrl As TextBox = New TextBox()
        Me.ConfirmPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ConfirmPassword"
        ctrl.TextMode = TextBoxMode.Password
        ' 410px, the same width as the password box, so the two inputs align.
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ' Both the property and the raw attribute are set, as on the password box.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129550, 144, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control552() As LiteralControl
        ' Closes the floated column opened in `__BuildControl__control551`.
        Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129694, 20, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlConfirmPasswordDiv() As HtmlGenericControl
        ' Holds the confirm row; its children are added label first, then the input, to match the
        ' opening and closing divs in the literals.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.ConfirmPasswordDiv = ctrl
        ctrl.ID = "ConfirmPasswordDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control549())
        parser.AddParsedSubObject(Me.__BuildControlLabel20())
        parser.AddParsedSubObject(Me.__BuildControlConfirmPassword_Required())
        parser.AddParsedSubObject(Me.__BuildControl__control551())
        parser.AddParsedSubObject(Me.__BuildControlConfirmPassword())
        parser.AddParsedSubObject(Me.__BuildControl__control552())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129220, 500, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control553() As LiteralControl
        ' Whitespace between the confirm row and the strength row.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129720, 16, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control554() As LiteralControl
        ' Label column with a 27px height, matching `BadPasswordDiv` and `Label2`.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px; height: 27px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129840, 72, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim ctrl As Label = New Label()
        ' `Label2` is also set to 27px, so the caption fills the column exactly.
        Me.Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Password Strength"
        ctrl.Height = New Unit(27.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129912, 87, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control555() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129999, 24, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The `Global.` qualifier names `System.Web.UI.WebControls.Image` explicitly, so no other type
    ''' called `Image` can be picked up by mistake.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.BadPasswordImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordImage"
        ' Starts as the spacer image. The path begins with "/" rather than "~/", so it resolves
        ' against the site root, not the application root.
        ctrl.ImageUrl = "/images/spacer.gif"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ' `Image` has no `CausesValidation` property, so this value is written into the img tag as
        ' a plain HTML attribute.
        CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 130023, 128, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control556() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 130151, 14, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordDiv() As HtmlGenericControl
        ' The strength row starts hidden through `display: none` in its inline style. Showing it
        ' requires changing that style on the server or in the browser.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.BadPasswordDiv = ctrl
        ctrl.ID = "BadPasswordDiv"
        ' The 270px width spans the 140px label column plus room for the indicator image.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 27px; width: 270px; display: none; float: left;")
        Dim parser As IParserAccessor = ctrl
        ' Added in this order: the label-column div opens, then the label, then the div closes,
        ' then the image and trailing whitespace.
        parser.AddParsedSubObject(Me.__BuildControl__control554())
        parser.AddParsedSubObject(Me.__BuildControlLabel2())
        parser.AddParsedSubObject(Me.__BuildControl__control555())
        parser.AddParsedSubObject(Me.__BuildControlBadPasswordImage())
        parser.AddParsedSubObject(Me.__BuildControl__control556())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129736, 435, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control557() As LiteralControl
        ' Whitespace between the strength row and the following markup.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 130171, 28, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control558() As LiteralControl
        ' Opens another 140px by 27px label-column div. No shown builder closes it, so its closing
        ' tag must come from a later sibling that renders after it.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px; height: 27px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 130306, 72, True})
        Return ctrl
    End Function
End Class
End Namespace
