Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Creates the multi-line free-text box and stores it in the page's GenericField10FreeText
    ''' field, so page code can read or change it after the tree is built. It returns the box to
    ''' __BuildControlGenericField10FreeTextDiv, which places it between two literals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField10FreeText = ctrl
        ' ApplyStyleSheetSkin runs before the explicit ID, size and mode assignments, so any skin
        ' value for those properties is overwritten by the lines below. Moving this call after
        ' them would let the skin win instead.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10FreeText"
        ' Width and Height are rendered as inline CSS on the textarea: 408px wide and 75px high.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(408, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(75, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ' Rows 5 is rendered as the textarea's rows attribute next to the 75px CSS height.
        ' Browsers size the box by the CSS height, so changing Rows alone may not change the
        ' visible size.
        ctrl.Rows = 5
        ' Every builder in this class ends by passing the new control, Nothing, two integers and a
        ' Boolean to __PageInspector_SetTraceData. The Boolean is True for each LiteralControl
        ' here and False for every other control.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119623, 128, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal. It adds no visible content, but it keeps the line break and
    ''' indentation of the rendered markup after the free-text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control498() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119751, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the free-text box in its own div. Children are appended in call order, so the output
    ''' is literal 497, the text box, then literal 498.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Nothing

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' Keeping the div in a page field lets page code hide the whole free-text section at once,
        ' since a server control that is not visible renders none of its children.
        Me.GenericField10FreeTextDiv = ctrl
        ctrl.ID = "GenericField10FreeTextDiv"

        ' AddParsedSubObject appends each child to the div's Controls collection, the same path
        ' the page parser uses for nested markup.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control497())
        __parser.AddParsedSubObject(__BuildControlGenericField10FreeText())
        __parser.AddParsedSubObject(__BuildControl__control498())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119538, 249, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Emits blank lines and an HTML comment that marks the start of the password section. The
    ''' comment is sent to the browser as part of the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control499() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & _
            vbCrLf & _
            "                            <!-- Password Field -->" & vbCrLf & _
            "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119787, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a table, a row and a 290px cell for the password box. The matching closing tags come
    ''' from literals 501 and 504, so the text of these literals must stay in step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control500() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & _
            "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & _
            "                                    <tr>" & vbCrLf & _
            "                                        <td style=""width: 290px;"">" & vbCrLf & _
            "                                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119923, 240, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the masked password input that sits in the first cell of the password section's
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Password() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField10Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Password"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' In Password mode the TextBox does not write its Text value back into the rendered input.
        ' A value set on the server therefore does not show in the browser after a postback.
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ' AutoCompleteType.Disabled and the explicit autocomplete="off" attribute on the next line
        ' both ask the browser not to offer stored entries for this field.
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120163, 172, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the password cell and opens a second cell holding a nested table. Its first
    ''' top-aligned cell receives the clipboard div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control501() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                        <td>" & vbCrLf & _
            "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & _
            "                                                <tr>" & vbCrLf & _
            "                                                    <td valign=""top"">" & vbCrLf & _
            "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120335, 372, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a plain div whose extra attributes are written into the HTML as given, so client
    ''' script can read them. passwordvalue and clipValue are empty here, and nothing in this class
    ''' fills them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard12() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Nothing

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.CopyClipboard12 = ctrl
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard12"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField10Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120707, 246, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the clipboard cell and opens the next top-aligned cell, which holds the visibility
    ''' button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control502() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & _
            "                                                    </td>" & vbCrLf & _
            "                                                    <td valign=""top"">" & vbCrLf & _
            "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120953, 188, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the eye-style toggle button. An ImageButton posts the form back when clicked.
    ''' CausesValidation False lets that postback go ahead without running the page's validators, so
    ''' toggling still works while other required fields are empty.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.GenericField10VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10VisibilityButton"
        ' The leading ~ is resolved against the application root when the URL is rendered, so the
        ' image path does not depend on this page's folder.
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ' Both image buttons use TabIndex 101. With equal tabindex values, browsers follow
        ' document order, so the visibility button is reached before the generate button.
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121141, 230, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Puts a non-breaking space right after the visibility button, closes its cell and opens a
    ''' third top-aligned cell for the generate button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control503() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "&nbsp;</td>" & vbCrLf & _
            "                                                    <td valign=""top"">" & vbCrLf & _
            "                                                        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121371, 140, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the generate-password button. It has the same TabIndex and validation setting as the
    ''' visibility button and differs only in image, tooltip, ID and a 5px left margin.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.GenericField10GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121511, 226, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the remaining tags after a non-breaking space. Tracing the section: 500 opens table1,
    ''' tr and td. 501 closes that td and opens td, table2, tr and td. 502 and 503 each close one td
    ''' and open one. This literal closes td, tr and table2, then td, tr and table1, leaving the
    ''' markup balanced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control504() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "&nbsp;</td>" & vbCrLf & _
            "                                                </tr>" & vbCrLf & _
            "                                            </table>" & vbCrLf & _
            "                                        </td>" & vbCrLf & _
            "                                    </tr>" & vbCrLf & _
            "                                </table>" & vbCrLf & _
            "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121737, 282, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the password section from nine children that alternate literal and control: 500,
    ''' text box, 501, clipboard div, 502, visibility button, 503, generate button, 504. Each
    ''' control sits in a cell opened by the literal before it and closed by the one after, so
    ''' adding or reordering a control means editing the neighbouring literal text too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Nothing

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField10PasswordDiv = ctrl
        ctrl.ID = "GenericField10PasswordDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control500())
        __parser.AddParsedSubObject(__BuildControlGenericField10Password())
        __parser.AddParsedSubObject(__BuildControl__control501())
        __parser.AddParsedSubObject(__BuildControlCopyClipboard12())
        __parser.AddParsedSubObject(__BuildControl__control502())
        __parser.AddParsedSubObject(__BuildControlGenericField10VisibilityButton())
        __parser.AddParsedSubObject(__BuildControl__control503())
        __parser.AddParsedSubObject(__BuildControlGenericField10GeneratePasswordButton())
        __parser.AddParsedSubObject(__BuildControl__control504())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119872, 2153, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Emits the HTML comment that marks the start of the select-list section.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control505() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122025, 88, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control506() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122162, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Telerik drop-down list for this field. It is created with no items, so its
    ''' choices must be supplied elsewhere before or during rendering.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenericField10Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Select"
        ' Skin Metro is set after ApplyStyleSheetSkin, so it overrides any skin chosen by the
        ' theme.
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Width fixes the input at 414px. MaxHeight caps the opened list at 220px, and longer
        ' lists scroll within that height.
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With AllowCustomText False only listed items can be chosen. MarkFirstMatch highlights
        ' the first item whose text begins with what the user types, so typing "ab" marks the
        ' first entry starting with "ab".
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = True
        ' The three OnClient* values are names of JavaScript functions that the combo box calls in
        ' the browser. Each name must resolve to a function in the page's script.
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122196, 437, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control507() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122633, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the combo box in its own div with leading and trailing whitespace literals, in the
    ''' same pattern as the other input sections.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Nothing

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField10SelectDiv = ctrl
        ctrl.ID = "GenericField10SelectDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control506())
        __parser.AddParsedSubObject(__BuildControlGenericField10Select())
        __parser.AddParsedSubObject(__BuildControl__control507())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122113, 556, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control508() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ' Emits the HTML comment that marks the start of the radio-button section.
        ctrl.Text = vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122669, 90, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122807, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the radio list with no items. Horizontal direction with Flow layout renders the
    ''' choices side by side inside a span rather than a table, and the 410px width bounds that
    ''' span.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.GenericField10Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Radio"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122841, 178, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control510() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123019, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the radio list in its own div, so page code can hide the section as a unit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Nothing

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField10RadioDiv = ctrl
        ctrl.ID = "GenericField10RadioDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control509())
        __parser.AddParsedSubObject(__BuildControlGenericField10Radio())
        __parser.AddParsedSubObject(__BuildControl__control510())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 122759, 296, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control511() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ' Emits the HTML comment that marks the start of the date-picker section.
        ctrl.Text = vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123055, 88, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control512() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                                "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123212, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Receives the DateInput that the picker already owns instead of creating one, and only sets
    ''' its ID. The inner input's client ID is therefore built from "GenericField10DateDateInput".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control513(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "GenericField10DateDateInput"

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker

        ctrl = New Global.Telerik.Web.UI.RadDatePicker

        Me.GenericField10Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Date"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"
        ' The picker's own DateInput child is passed in after the skin is set, so its ID is
        ' assigned on the instance the picker will render.
        __BuildControl__control513(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123246, 288, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control514() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123534, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the date picker in a div that is given an explicit 440px width, unlike the other
    ''' section divs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Nothing

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField10DateDiv = ctrl
        ctrl.ID = "GenericField10DateDiv"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control512())
        __parser.AddParsedSubObject(__BuildControlGenericField10Date())
        __parser.AddParsedSubObject(__BuildControl__control514())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123143, 427, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control515() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ' Closes a td, a tr and a table. The opening tags must come from earlier children of
        ' GenericField10Div, otherwise the rendered HTML is unbalanced.
        ctrl.Text = vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123570, 98, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the top-level container for field 10. It appends sixteen children in a fixed order: a
    ''' leading literal, label, required marker, a literal, then the text, free-text, password,
    ''' select, radio and date sections, each followed by a literal. The render order follows these
    ''' calls, and each input kind has its own div, so page code can show one kind per field by
    ''' toggling those divs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Nothing

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField10Div = ctrl
        ctrl.ID = "GenericField10Div"
        ' The 5px bottom padding separates this field block from whatever is rendered after it.
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control491())
        __parser.AddParsedSubObject(__BuildControlGenericField10Label())
        __parser.AddParsedSubObject(__BuildControlGenericField10_Required())
        __parser.AddParsedSubObject(__BuildControl__control493())
        __parser.AddParsedSubObject(__BuildControlGenericField10TextDiv())
        __parser.AddParsedSubObject(__BuildControl__control496())
        __parser.AddParsedSubObject(__BuildControlGenericField10FreeTextDiv())
        __parser.AddParsedSubObject(__BuildControl__control499())
        __parser.AddParsedSubObject(__BuildControlGenericField10PasswordDiv())
        __parser.AddParsedSubObject(__BuildControl__control505())
        __parser.AddParsedSubObject(__BuildControlGenericField10SelectDiv())
        __parser.AddParsedSubObject(__BuildControl__control508())
        __parser.AddParsedSubObject(__BuildControlGenericField10RadioDiv())
        __parser.AddParsedSubObject(__BuildControl__control511())
        __parser.AddParsedSubObject(__BuildControlGenericField10DateDiv())
        __parser.AddParsedSubObject(__BuildControl__control515())

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118573, 5101, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal that follows the field-10 container and keeps the markup's line
    ''' layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control516() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = "       " & vbCrLf & vbCrLf & "            "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123674, 23, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a left-floated 140px div without closing it. A later literal must supply the matching
    ''' &lt;/div&gt;.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control517() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl

        ctrl.Text = vbCrLf & "                <div style=""float: left; width: 140px;"">"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 123751, 58, True})
        Return ctrl
    End Function

End Class
End Namespace
