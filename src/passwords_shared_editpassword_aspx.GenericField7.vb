Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the caption label for field 7. The new instance goes into the page's
    ''' GenericField7Label field before any property is set, so page code can reach it. The caller
    ''' adds the returned label to its own parent.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField7Label = ctrl
        ' Theme skin properties are applied first, so the ID and Text set after this line override
        ' anything the skin supplies for a Label. Moving this call further down would let the skin
        ' overwrite those values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Label"
        ctrl.Text = "Generic Field 7"
        ' Every builder here that returns a control makes this tracing call as its last step,
        ' after all properties are set and before returning.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103569, 85, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Produces the asterisk shown inside the required-field marker span; it is that span's only
    ''' child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control414() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103725, 1, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the span that flags field 7 as required. The requiredField class is written through
    ''' the raw attribute accessor, so it reaches the markup exactly as given. The asterisk literal
    ''' is then added as its single child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField7_Required = ctrl
        ctrl.ID = "GenericField7_Required"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        ' Children go in through IParserAccessor.AddParsedSubObject, the same entry point the page
        ' parser uses. They land in the span's Controls collection in call order and render in
        ' that order.
        __ctrl = Me.__BuildControl__control414()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103654, 79, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Markup between the caption area and the editors. It first closes a div and a table cell
    ''' opened earlier in the page, then opens a top-aligned cell for the field editors. It has to
    ''' stay balanced with the surrounding literals, or the table nesting in the rendered HTML
    ''' breaks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control415() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & _
        "                        </td>" & vbCrLf & _
        "                        <td style=""vertical-align: top;"">" & vbCrLf & _
        "                            <!-- Text Field -->" & vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103733, 175, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Leading whitespace for the plain text block. It only keeps the rendered HTML indented and
    ''' has no effect on behaviour.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control416() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103954, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Single-line text box for the plain-text form of field 7, 410 px wide. It is kept in
    ''' GenericField7 so page code can read and set its value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7"
        ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103988, 75, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control417() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104063, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the plain text box in a server-side div kept in GenericField7TextDiv. That gives page
    ''' code a handle on the whole block apart from the box itself. Children are added in a fixed
    ''' order: whitespace, text box, whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7TextDiv = ctrl
        ctrl.ID = "GenericField7TextDiv"
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control416()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control417()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103908, 191, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Emits an HTML comment that marks the start of the free-text block. Being plain literal text,
    ''' it is sent to the browser rather than stripped on the server.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control418() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
        "                            <!-- Free Text Field -->" & vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104099, 86, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control419() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104235, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Multi-line free-text box. TextMode MultiLine renders a textarea; Rows = 5 sets its rows
    ''' attribute, and Height = 75 px sets its CSS height, which works out to 75 / 5 = 15 px per
    ''' row. Its width of 408 px is 2 px narrower than the 410 px single-line and password boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7FreeText"
        ctrl.Width = New System.Web.UI.WebControls.Unit(408, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(75, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104269, 127, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control420() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104396, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Server-side div around the free-text box, kept in GenericField7FreeTextDiv, built the same
    ''' way as the plain-text div: whitespace, box, whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7FreeTextDiv = ctrl
        ctrl.ID = "GenericField7FreeTextDiv"
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control419()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7FreeText()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control420()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104185, 247, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Emits the HTML comment that marks the start of the password block.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control421() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
        "                            <!-- Password Field -->" & vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104432, 85, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a borderless one-row table whose first cell is fixed at 290 px and holds the password
    ''' box. The matching closing tags come from __BuildControl__control426, so these two literals
    ''' must be changed together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control422() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & _
        "                                    <tr>" & vbCrLf & _
        "                                        <td style=""width: 290px;"">" & vbCrLf & _
        "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104567, 240, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Password text box. TextMode Password renders an input of type password, and ASP.NET does not
    ''' write such a box's Text into the rendered value attribute. After a postback the box
    ''' therefore shows empty unless its contents are supplied some other way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7Password() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Password"
        ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        ' The floatLeft class is applied to the box through CssClass, while its 410 px width comes
        ' from the typed Width property.
        ctrl.CssClass = "floatLeft"
        ' AutoCompleteType.Disabled and the explicit autocomplete="off" attribute set next both
        ' ask the browser not to offer stored entries for this box. The attribute is added through
        ' the raw accessor after the typed property is set.
        ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104807, 171, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the 290 px cell and opens a second cell. That cell holds an inner borderless table
    ''' whose first top-aligned cell contains the copy-to-clipboard div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control423() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                        </td>" & vbCrLf & _
        "                                        <td>" & vbCrLf & _
        "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & _
        "                                                <tr>" & vbCrLf & _
        "                                                    <td valign=""top"">" & vbCrLf & _
        "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104978, 372, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Copy-to-clipboard element for the password box. It is a plain div, not a button, so it
    ''' triggers no postback by itself. Everything it carries travels as custom attributes that
    ''' client script can read: a class, a tooltip, two value attributes, commandargument and an
    ''' inline style.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard9() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard9 = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard9"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
        ' commandargument joins the password box's ID and a filler string with the character
        ' ChrW(191) between them. Splitting the value on that character gives two parts, and the
        ' first is "GenericField7Password".
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField7Password" & Global.Microsoft.VisualBasic.ChrW(191) & "Filler_So_Split_Works_In_Clipboard.min.js")
        ' The 4 px left and 2 px top margins match those given to the visibility button, so the
        ' copy icon and that button line up in their neighbouring cells.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105350, 244, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the copy cell and opens the next top-aligned cell, which holds the visibility button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control424() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                    </td>" & vbCrLf & _
        "                                                    <td valign=""top"">" & vbCrLf & _
        "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105594, 188, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Image button for toggling password visibility. With CausesValidation False, its postback
    ''' skips the page validators, so the toggle still works while other fields on the form fail
    ''' validation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField7VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ' TabIndex is a Short, hence the CType. The generate button gets the same value 101, and
        ' browsers order elements with equal tab indexes by their position in the document, so
        ' this button comes first.
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        ' Margins of 2 px top and 4 px left repeat the copy div's spacing, keeping the two icons
        ' vertically aligned.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105782, 229, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Puts a non-breaking space after the visibility button, closes its cell, and opens the third
    ''' top-aligned cell for the generate button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control425() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & _
        "                                                    <td valign=""top"">" & vbCrLf & _
        "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106011, 140, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Image button that asks for a new password. Like the visibility button it skips validation on
    ''' postback. Its style gives only a 5 px left margin and no top margin, so it sits 2 px higher
    ''' than the other two icons.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField7GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106151, 225, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes, in order, the generate button's cell, the inner row and table, the outer second
    ''' cell, and the outer row and table. This mirrors the opening tags emitted by
    ''' __BuildControl__control422 and __BuildControl__control423.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control426() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & _
        "                                                </tr>" & vbCrLf & _
        "                                            </table>" & vbCrLf & _
        "                                        </td>" & vbCrLf & _
        "                                    </tr>" & vbCrLf & _
        "                                </table>" & vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106376, 282, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the password block in the div kept in GenericField7PasswordDiv. Nine children are
    ''' added in a fixed order: literal, password box, literal, copy div, literal, visibility
    ''' button, literal, generate button, literal. The tags balance only when all nine are present
    ''' in exactly this order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7PasswordDiv = ctrl
        ctrl.ID = "GenericField7PasswordDiv"
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control422()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7Password()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control423()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlCopyClipboard9()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control424()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7VisibilityButton()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control425()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7GeneratePasswordButton()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control426()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104517, 2147, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Emits the HTML comment that marks the start of the select-list block.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control427() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
        "                            <!-- Select List Field -->" & vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106664, 88, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control428() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106800, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Telerik drop-down for the select-list form of field 7. ApplyStyleSheetSkin handles the
    ''' ASP.NET theme, while Skin = "Metro" picks the control's own visual skin. The two are
    ''' separate settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GenericField7Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ' The drop-down is 414 px wide, 4 px wider than the text boxes. MaxHeight caps the opened
        ' list at 220 px, with longer lists scrolling inside that height.
        ctrl.Width = New System.Web.UI.WebControls.Unit(414, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        ' Filter Contains keeps every item whose text contains the typed text anywhere; typing
        ' "ar" keeps both "Carrot" and "Mars". AllowCustomText False limits the choice to listed
        ' items, and MarkFirstMatch False stops typing from selecting the first match
        ' automatically.
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ' These strings name JavaScript functions the control calls in the browser: on focus,
        ' after an items request returns, and while the drop-down is closing. They are resolved by
        ' name in page script, so renaming a function on either side breaks the link.
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106834, 455, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control429() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107289, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Server-side div around the select drop-down, kept in GenericField7SelectDiv: whitespace,
    ''' drop-down, whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7SelectDiv = ctrl
        ctrl.ID = "GenericField7SelectDiv"
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control428()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7Select()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control429()
        __parser.AddParsedSubObject(__ctrl)

        ' As with the other wrapper divs, the trace call runs only after all children are added,
        ' so the div is complete when it is registered.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106752, 573, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control430() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
        "                            <!-- Radio Buttons Field -->" & vbCrLf & _
        "                            ")

        ' Emits the HTML comment that marks the start of the radio-button block.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107325, 90, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control431() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107462, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Radio list for field 7. Horizontal direction with Flow layout renders the items side by side
    ''' inline, without a wrapping table. No items are added in this builder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField7Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Radio"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
        ' The radio list uses the same 410 px width as the plain and password text boxes, so the
        ' blocks line up.
        ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107496, 177, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control432() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107673, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Server-side div around the radio list, kept in GenericField7RadioDiv: whitespace, list,
    ''' whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7RadioDiv = ctrl
        ctrl.ID = "GenericField7RadioDiv"
        Dim __ctrl As System.Web.UI.Control
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control431()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7Radio()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control432()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107415, 294, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control433() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
        "                            <!-- Date Picker Field -->" & vbCrLf & _
        "                            ")

        ' Emits the HTML comment that marks the start of the date-picker block.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107709, 88, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control434() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107865, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Unlike the other builders, this Sub receives an existing RadDateInput instead of creating
    ''' one. It sets only the ID and returns nothing. It neither stores the instance in a page field
    ''' nor calls the trace hook, so the caller that supplies the input keeps ownership of it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control435(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        ' This is the only property set here, so the date input's ID comes from this line while
        ' its other settings are left to the code that created it.
        __ctrl.ID = "GenericField7DateDateInput"

    End Sub

End Class
End Namespace
