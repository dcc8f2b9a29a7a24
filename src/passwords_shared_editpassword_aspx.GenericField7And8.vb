Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''Control BuildControlGenericField7Date.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker

        ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField7Date = ctrl
        ' ApplyStyleSheetSkin runs before any property is set, so the ID, width and skin assigned
        ' below override values from the page's stylesheet theme. Moving it after them would let
        ' the theme overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField7Date"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' The 440-pixel width equals the width: 440px style on GenericField7DateDiv, so the picker
        ' exactly fills its wrapper; change both together.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"
        ' The picker's own DateInput child is passed to __BuildControl__control435 for its setup
        ' before the picker is traced and returned.
        __BuildControl__control435(ctrl.DateInput)

        ' Each builder ends by passing its finished control to __PageInspector_SetTraceData. The
        ' last flag is True for the plain literal controls and False for server controls in both
        ' files.
        __PageInspector_SetTraceData(ctrl, Nothing, 107899, 286, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control436() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace literal that follows the picker inside the date div and keeps the rendered
        ' markup indented.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 108185, 30, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField7DateDiv.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Wraps the field 7 date picker in a div fixed at 440px. Children are added as opening
        ' whitespace, picker, closing whitespace, and the AddParsedSubObject order is the order
        ' they render in.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7DateDiv = ctrl

        ctrl.ID = "GenericField7DateDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")

        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl

        parser.AddParsedSubObject(__BuildControl__control434())

        parser.AddParsedSubObject(__BuildControlGenericField7Date())

        parser.AddParsedSubObject(__BuildControl__control436())

        __PageInspector_SetTraceData(ctrl, Nothing, 107797, 424, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control437() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the td, tr and table tags opened earlier in the field 7 row. It must stay the
        ' last child of GenericField7Div, or the tags render unbalanced around the input divs.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 108221, 98, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField7Div.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Assembles the whole field 7 row: a label with its required marker, then one div for each
        ' input variant in the fixed order text, free text, password, select, radio buttons and
        ' date. Literal markup sits between them.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7Div = ctrl

        ctrl.ID = "GenericField7Div"
        ' A bottom padding of 5px spaces this row from the next field's row.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")

        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl

        ' The order of these calls is the render order, and the literals between the controls
        ' carry the table tags. Reordering or dropping a call pairs opening and closing tags
        ' around the wrong controls.
        parser.AddParsedSubObject(__BuildControl__control413())

        parser.AddParsedSubObject(__BuildControlGenericField7Label())

        parser.AddParsedSubObject(__BuildControlGenericField7_Required())

        parser.AddParsedSubObject(__BuildControl__control415())

        parser.AddParsedSubObject(__BuildControlGenericField7TextDiv())

        parser.AddParsedSubObject(__BuildControl__control418())

        parser.AddParsedSubObject(__BuildControlGenericField7FreeTextDiv())

        parser.AddParsedSubObject(__BuildControl__control421())

        parser.AddParsedSubObject(__BuildControlGenericField7PasswordDiv())

        parser.AddParsedSubObject(__BuildControl__control427())

        parser.AddParsedSubObject(__BuildControlGenericField7SelectDiv())

        parser.AddParsedSubObject(__BuildControl__control430())

        parser.AddParsedSubObject(__BuildControlGenericField7RadioDiv())

        parser.AddParsedSubObject(__BuildControl__control433())

        parser.AddParsedSubObject(__BuildControlGenericField7DateDiv())

        parser.AddParsedSubObject(__BuildControl__control437())

        __PageInspector_SetTraceData(ctrl, Nothing, 103226, 5099, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control438() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Blank-line literal placed between the field 7 and field 8 rows.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 108325, 16, True)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control439() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Opens the field 8 layout: a 645px table whose first cell is a fixed 140px column with an
        ' inner 140px div for the label and required marker. That leaves 505px (645 − 140) for the
        ' input cell opened by __BuildControl__control441.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")

        __PageInspector_SetTraceData(ctrl, Nothing, 108412, 272, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8Label.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8Label() As Global.System.Web.UI.WebControls.Label
        ' Caption label for field 8, stored in GenericField8Label so page code can reach it; the
        ' skin is applied before its ID and text are set.
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField8Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField8Label"
        ctrl.Text = "Generic Field 8"

        __PageInspector_SetTraceData(ctrl, Nothing, 108684, 85, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control440() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' The asterisk that __BuildControlGenericField8_Required wraps as the visible required
        ' marker.
        ctrl = New Global.System.Web.UI.LiteralControl("*")

        __PageInspector_SetTraceData(ctrl, Nothing, 108840, 1, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8_Required.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds a span with CSS class requiredField around the asterisk literal. It is a server
        ' control stored in GenericField8_Required, so it can be shown or hidden separately from
        ' the label.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField8_Required = ctrl

        ctrl.ID = "GenericField8_Required"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")

        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl

        parser.AddParsedSubObject(__BuildControl__control440())

        __PageInspector_SetTraceData(ctrl, Nothing, 108769, 79, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control441() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the label div and its cell, then opens the top-aligned input cell. That cell
        ' holds all of field 8's input-variant divs, up to the closing markup in
        ' __BuildControl__control463.
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 108848, 175, True)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control442() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        __PageInspector_SetTraceData(ctrl, Nothing, 109069, 34, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8() As Global.System.Web.UI.WebControls.TextBox
        ' Single-line text input for field 8, 410px wide, placed alone inside
        ' GenericField8TextDiv.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField8"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __PageInspector_SetTraceData(ctrl, Nothing, 109103, 75, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control443() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 109178, 30, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8TextDiv.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Div that wraps only the single-line text box, so that variant can be handled as one unit
        ' through GenericField8TextDiv. It carries no style of its own.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8TextDiv = ctrl

        ctrl.ID = "GenericField8TextDiv"

        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl

        parser.AddParsedSubObject(__BuildControl__control442())

        parser.AddParsedSubObject(__BuildControlGenericField8())

        parser.AddParsedSubObject(__BuildControl__control443())

        __PageInspector_SetTraceData(ctrl, Nothing, 109023, 191, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control444() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Separator between the text and free-text divs. It includes an HTML comment that is sent
        ' to the browser as part of the page.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 109214, 86, True)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control445() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        __PageInspector_SetTraceData(ctrl, Nothing, 109350, 34, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8FreeText.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8FreeText() As Global.System.Web.UI.WebControls.TextBox
        ' Multi-line variant of field 8, 408px by 75px with Rows = 5. Height renders as a CSS
        ' height and Rows as the textarea rows attribute; where both apply, the CSS height sets
        ' the visible size.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField8FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField8FreeText"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(408R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(75R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 5

        __PageInspector_SetTraceData(ctrl, Nothing, 109384, 127, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control446() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 109511, 30, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8FreeTextDiv.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Div wrapping only the multi-line box, exposed as GenericField8FreeTextDiv.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8FreeTextDiv = ctrl

        ctrl.ID = "GenericField8FreeTextDiv"

        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl

        parser.AddParsedSubObject(__BuildControl__control445())

        parser.AddParsedSubObject(__BuildControlGenericField8FreeText())

        parser.AddParsedSubObject(__BuildControl__control446())

        __PageInspector_SetTraceData(ctrl, Nothing, 109300, 247, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control447() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 109547, 85, True)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control448() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Opens a borderless table for the password variant. Its first cell, styled 290px,
        ' receives the password box; the second cell, opened by __BuildControl__control449, nests
        ' a table for the buttons.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 109682, 240, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8Password.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8Password() As Global.System.Web.UI.WebControls.TextBox
        ' Masked password input for field 8. In Password mode the TextBox does not render its Text
        ' back into the page, so after a postback the box appears empty unless page code refills
        ' it.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField8Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField8Password"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ' Autocomplete is disabled both through AutoCompleteType and by writing autocomplete="off"
        ' directly as an attribute, so the attribute is present in the rendered input.
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")

        __PageInspector_SetTraceData(ctrl, Nothing, 109922, 171, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control449() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the password cell and opens the button cell. That cell holds a nested table whose
        ' first top-aligned cell receives the copy-to-clipboard div.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        __PageInspector_SetTraceData(ctrl, Nothing, 110093, 372, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlCopyClipboard10.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCopyClipboard10() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Copy-to-clipboard element for field 8's password. It is a plain div with class multiple
        ' and custom attributes, so it raises no server event itself; passwordvalue and clipValue
        ' start empty.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard10 = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")

        ctrl.ID = "CopyClipboard10"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
        ' The commandargument value joins two segments with the ¿ character. Splitting on ¿ gives
        ' "GenericField8Password", the ID set on the password box, followed by a second segment.
        ' Renaming that text box requires changing this string too.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField8Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")

        __PageInspector_SetTraceData(ctrl, Nothing, 110465, 245, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control450() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the copy cell and opens the next top-aligned cell, which holds the visibility
        ' image button.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        __PageInspector_SetTraceData(ctrl, Nothing, 110710, 188, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8VisibilityButton.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        ' Image button whose tooltip offers to toggle password visibility. As an ImageButton it
        ' submits the form, and CausesValidation = False lets that postback go through while
        ' required fields are still empty or invalid.
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField8VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField8VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ' The visibility and generate buttons share TabIndex 101, so the browser orders the two by
        ' their position in the document.
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")

        __PageInspector_SetTraceData(ctrl, Nothing, 110898, 229, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control451() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' A non-breaking space pads the visibility button's cell before the cell for the generate
        ' button opens.
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        __PageInspector_SetTraceData(ctrl, Nothing, 111127, 140, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8GeneratePasswordButton.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        ' Image button offered for generating a new field 8 password. Like the visibility button,
        ' it skips validation, so it works while the form is incomplete.
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField8GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "GenericField8GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")

        __PageInspector_SetTraceData(ctrl, Nothing, 111267, 225, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control452() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Adds a non-breaking space, then closes the button cell, inner table, outer cell, row and
        ' password table in that order. This balances the tags opened by
        ' __BuildControl__control448 and __BuildControl__control449.
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 111492, 282, True)
        Return ctrl
    End Function
    '''<summary>
    '''Control BuildControlGenericField8PasswordDiv.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Assembles the password variant in render order: table opening, password box, copy div,
        ' visibility button and generate button, with cell-closing literals between them.
        ' Inserting another control needs its own matching literal pair to keep the cells
        ' balanced.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8PasswordDiv = ctrl

        ctrl.ID = "GenericField8PasswordDiv"

        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl

        parser.AddParsedSubObject(__BuildControl__control448())

        parser.AddParsedSubObject(__BuildControlGenericField8Password())

        parser.AddParsedSubObject(__BuildControl__control449())

        parser.AddParsedSubObject(__BuildControlCopyClipboard10())

        parser.AddParsedSubObject(__BuildControl__control450())

        parser.AddParsedSubObject(__BuildControlGenericField8VisibilityButton())

        parser.AddParsedSubObject(__BuildControl__control451())

        parser.AddParsedSubObject(__BuildControlGenericField8GeneratePasswordButton())

        parser.AddParsedSubObject(__BuildControl__control452())

        __PageInspector_SetTraceData(ctrl, Nothing, 109632, 2148, False)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control453() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Separator and HTML comment placed before the select-list div; __BuildControl__control454
        ' then starts that div's contents.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")

        __PageInspector_SetTraceData(ctrl, Nothing, 111780, 88, True)
        Return ctrl
    End Function
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control454() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        __PageInspector_SetTraceData(ctrl, Nothing, 111916, 34, True)
        Return ctrl
    End Function

End Class
End Namespace
