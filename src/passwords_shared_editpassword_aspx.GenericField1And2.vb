Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the server-side div that sits in the first top-aligned cell of the button strip
    ''' beside the GenericField1 password box. Because Me.CopyClipboard3 holds it, page code can
    ''' read or change its attributes after the control tree is built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The field is assigned before any attribute is set, so Me.CopyClipboard3 and the returned
        ' control are the same object from here on.
        Me.CopyClipboard3 = __ctrl

        ' 
        ' CopyClipboard3
        ' 
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        __ctrl.ID = "CopyClipboard3"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
        ' The value is two parts joined by '¿': GenericField1Password, then a filler part.
        ' CopyClipboard4 follows the same shape with GenericField2Password, the ID that
        ' __BuildControlGenericField2Password gives its box. Renaming the GenericField1 password
        ' box therefore means editing the first part here to match.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField1Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        ' The 2px top margin equals the visibility button's margin-top, so the copy div and that
        ' button line up in their top-aligned cells.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74648, 244, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the copy cell and opens the top-aligned cell for the visibility button.
    ''' GenericField1PasswordDiv adds it directly after CopyClipboard3, so the copy div ends up
    ''' alone in its own cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control268() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & _
                "                                                    <td valign=""top"">" & vbCrLf & _
                "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74892, 188, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the GenericField1 image button whose tooltip offers to toggle the password's
    ''' visibility. Only its look, tab order and postback behavior are set here, and no click
    ''' handler is attached in this method.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.GenericField1VisibilityButton = __ctrl

        ' 
        ' GenericField1VisibilityButton
        ' 
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID and every property below are assigned after ApplyStyleSheetSkin, so ImageUrl,
        ' ToolTip, TabIndex and CausesValidation override whatever the stylesheet theme's skin
        ' supplies.
        __ctrl.ID = "GenericField1VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        ' Index 101 is shared with GenericField1GeneratePasswordButton. The browser orders equal
        ' indexes by document position, and this button is added earlier in
        ' GenericField1PasswordDiv, so Tab reaches it first.
        __ctrl.TabIndex = CType(101, Short)
        ' With validation off, a click posts back even while required fields elsewhere on the form
        ' are empty or invalid.
        __ctrl.CausesValidation = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75080, 229, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' The non-breaking space keeps a gap after the visibility button before its cell closes. The
    ''' rest opens the top-aligned cell for the generate button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control269() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & _
                "                                                    <td valign=""top"">" & vbCrLf & _
                "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75309, 140, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the GenericField1 image button whose tooltip offers a newly generated password. It
    ''' matches the visibility button in TabIndex and CausesValidation and differs only in ID,
    ''' image, tooltip and margins.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.GenericField1GeneratePasswordButton = __ctrl

        ' 
        ' GenericField1GeneratePasswordButton
        ' 
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        __ctrl.TabIndex = CType(101, Short)
        ' Validators do not run on this postback, so a new password can be asked for before the
        ' rest of the form is complete.
        __ctrl.CausesValidation = False
        ' A 5px left margin and no top margin, unlike the 4px and 2px on the visibility button.
        ' Moving the two buttons together keeps that spacing only if both styles move with them.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75449, 225, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes six tags in reverse order of opening: the generate cell, the inner row and table, the
    ''' outer cell that held the inner table, and the outer row and table. It must stay the last
    ''' child of GenericField1PasswordDiv so that those tags wrap the password box and all three
    ''' button cells.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control270() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & _
                "                                                </tr>" & vbCrLf & _
                "                                            </table>" & vbCrLf & _
                "                                        </td>" & vbCrLf & _
                "                                    </tr>" & vbCrLf & _
                "                                </table>" & vbCrLf & _
                "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75674, 282, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Assembles the password variant of GenericField1 in one server-side div. Page code can then
    ''' show or hide the box, the copy div and both buttons together through
    ''' Me.GenericField1PasswordDiv.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1PasswordDiv = __ctrl

        ' 
        ' GenericField1PasswordDiv
        ' 
        __ctrl.ID = "GenericField1PasswordDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Children render in add order: literal, password box, literal, copy div, literal,
        ' visibility button, literal, generate button, closing literal. Each literal opens or
        ' closes the cells around its neighbours, so moving a control without its literals breaks
        ' the table nesting.
        __parser.AddParsedSubObject(__BuildControl__control266())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1Password())

        __parser.AddParsedSubObject(Me.__BuildControl__control267())

        __parser.AddParsedSubObject(Me.__BuildControlCopyClipboard3())

        __parser.AddParsedSubObject(Me.__BuildControl__control268())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1VisibilityButton())

        __parser.AddParsedSubObject(Me.__BuildControl__control269())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1GeneratePasswordButton())

        __parser.AddParsedSubObject(Me.__BuildControl__control270())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73815, 2147, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Emits an HTML comment that reaches the browser unencoded. It marks the start of the select
    ''' variant in the page source and sits between the password and select divs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control271() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & _
                vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75962, 88, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control272() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76098, 34, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the Telerik combo box for the select variant of GenericField1. No items are added
    ''' here, so the list is empty when this method returns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenericField1Select = __ctrl

        ' 
        ' GenericField1Select
        ' 
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Select"
        ' Skin is assigned after ApplyStyleSheetSkin, so Metro takes precedence over any skin the
        ' page theme gives this control.
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The list is capped at 220px, so with many items it scrolls inside the drop-down instead
        ' of growing down the page. The 414px width covers the input part.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Contains matches typed text anywhere in an item. Typing "ail" keeps both "Email" and
        ' "Mail server" in the list, where a starts-with filter would keep neither.
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ' With custom text off, only an item from the list can become the value. Typed text serves
        ' only to filter, and text that matches no item is not kept.
        __ctrl.AllowCustomText = False
        ' With MarkFirstMatch off, the first matching item is not highlighted and auto-completed
        ' while the user types, so typing and the Contains filter stay separate.
        __ctrl.MarkFirstMatch = False
        ' These three strings name client-side JavaScript functions the combo box calls.
        ' GenericField2Select uses the same three names, so one set of handlers in the page script
        ' serves both boxes, and a rename here must be made in the script and in the other box.
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76132, 455, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control273() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76587, 30, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Wraps the combo box in a server-side div so the select variant can be shown or hidden as one
    ''' unit through Me.GenericField1SelectDiv.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1SelectDiv = __ctrl

        ' 
        ' GenericField1SelectDiv
        ' 
        __ctrl.ID = "GenericField1SelectDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The whitespace literal, the combo box and the closing whitespace are added in that order
        ' and render the same way. Only the middle child is a server control.
        __parser.AddParsedSubObject(__BuildControl__control272())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1Select())

        __parser.AddParsedSubObject(Me.__BuildControl__control273())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76050, 573, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control274() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & _
                vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76623, 90, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76760, 34, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the radio button list for the radio variant of GenericField1. It has no items when
    ''' this method returns, so it renders nothing visible until items are supplied.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.GenericField1Radio = __ctrl

        ' 
        ' GenericField1Radio
        ' 
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Radio"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Flow layout renders the items inline instead of in a table. Together with the horizontal
        ' direction they sit side by side and wrap inside the 410px width set next.
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76794, 177, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control276() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76971, 30, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Wraps the radio list in a server-side div so the radio variant can be hidden or shown as a
    ''' unit through Me.GenericField1RadioDiv.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1RadioDiv = __ctrl

        ' 
        ' GenericField1RadioDiv
        ' 
        __ctrl.ID = "GenericField1RadioDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control275())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1Radio())

        __parser.AddParsedSubObject(Me.__BuildControl__control276())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76713, 294, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control277() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & _
                vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77007, 88, True})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control278() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77163, 34, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Takes the RadDateInput that a picker already owns and only sets its ID.
    ''' __BuildControlGenericField1Date calls it with the picker's DateInput after the picker is
    ''' created, and this method creates no control of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control279(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        ' 
        ' GenericField1DateDateInput
        ' 
        __ctrl.ID = "GenericField1DateDateInput"

    End Sub

    ''' <summary>
    ''' Builds the Telerik date picker for the date variant of GenericField1. Skin is set after
    ''' ApplyStyleSheetSkin, so Metro wins over a theme skin.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker

        __ctrl = New Global.Telerik.Web.UI.RadDatePicker

        Me.GenericField1Date = __ctrl

        ' 
        ' GenericField1Date
        ' 
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Date"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' 440px equals the width written into the style of GenericField1DateDiv, so the container
        ' is exactly as wide as the picker and does not squeeze it.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        ' DateInput is part of the picker, so it is configured in place and never added as a
        ' separate child. Its ID comes out as the picker ID plus "DateInput": GenericField1Date
        ' becomes GenericField1DateDateInput.
        Me.__BuildControl__control279(__ctrl.DateInput)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77197, 286, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77483, 30, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Wraps the date picker in a server-side div so the date variant can be hidden or shown as a
    ''' unit through Me.GenericField1DateDiv.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1DateDiv = __ctrl

        ' 
        ' GenericField1DateDiv
        ' 
        __ctrl.ID = "GenericField1DateDiv"
        ' The fixed 440px width pins the div to the picker's width, so changing one value without
        ' the other either squeezes the picker or leaves a gap.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control278())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1Date())

        __parser.AddParsedSubObject(Me.__BuildControl__control280())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77095, 424, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes a cell, a row and a table that must already be open where GenericField1Div adds it.
    ''' It goes in last so every variant div added before it sits inside that cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control281() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & _
                "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77519, 98, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Assembles the whole GenericField1 block: label, required marker and the text, free text,
    ''' password, select, radio and date divs. Every variant is built and added each time, and
    ''' nothing here chooses which one shows. That choice can only be made afterwards through the
    ''' div fields this method and its callees assign.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField1Div = __ctrl

        ' 
        ' GenericField1Div
        ' 
        __ctrl.ID = "GenericField1Div"
        ' The 5px bottom padding separates this field block from the GenericField2 block laid out
        ' after it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The sixteen adds run in render order. Each HTML comment literal, such as
        ' __BuildControl__control271 before the select div, must stay directly before the div it
        ' labels, and __BuildControl__control281 must stay last to close the layout.
        __parser.AddParsedSubObject(__BuildControl__control257())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1Label())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1_Required())

        __parser.AddParsedSubObject(Me.__BuildControl__control259())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1TextDiv())

        __parser.AddParsedSubObject(Me.__BuildControl__control262())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1FreeTextDiv())

        __parser.AddParsedSubObject(Me.__BuildControl__control265())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1PasswordDiv())

        __parser.AddParsedSubObject(Me.__BuildControl__control271())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1SelectDiv())

        __parser.AddParsedSubObject(Me.__BuildControl__control274())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1RadioDiv())

        __parser.AddParsedSubObject(Me.__BuildControl__control277())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField1DateDiv())

        __parser.AddParsedSubObject(Me.__BuildControl__control281())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72524, 5099, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Emits only line breaks and indentation. It changes the page source layout and nothing
    ''' visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77623, 28, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Opens the GenericField2 layout: a 645px table, one row, a 140px top-aligned label cell and a
    ''' 140px div inside it. That leaves 645 − 140 = 505px for the input column.
    ''' __BuildControl__control285 closes the div and label cell, and __BuildControl__control307
    ''' closes the input cell, the row and the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control283() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspa" & _
                "cing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & _
                "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "            " & _
                "                <div style=""width: 140px;"">" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77722, 272, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the caption label for GenericField2. "Generic Field 2" is the only text given here,
    ''' so any other caption has to be assigned through Me.GenericField2Label after the tree is
    ''' built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField2Label = __ctrl

        ' 
        ' GenericField2Label
        ' 
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Label"
        __ctrl.Text = "Generic Field 2"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77994, 85, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' The single asterisk that becomes the visible content of the GenericField2_Required span.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78150, 1, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Wraps the asterisk in a server-side span with class requiredField. Because
    ''' Me.GenericField2_Required holds it, page code can hide the marker on its own without
    ''' touching the label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.GenericField2_Required = __ctrl

        ' 
        ' GenericField2_Required
        ' 
        __ctrl.ID = "GenericField2_Required"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control284())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78079, 79, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the 140px div and the label cell opened by __BuildControl__control283, then opens the
    ''' top-aligned input cell. It also emits the Text Field HTML comment just before
    ''' GenericField2TextDiv.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                    " & _
                "    <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field" & _
                " -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78158, 175, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Leading whitespace for the text variant div. It renders as indentation only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control286() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78379, 34, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the single-line text box for the text variant of GenericField2. Me.GenericField2 is
    ''' assigned before the skin is applied, so the field and the returned control are the same
    ''' object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField2 = __ctrl

        ' 
        ' GenericField2
        ' 
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2"
        ' 410px, the same width as the GenericField2 password box and the radio list. The free
        ' text box is 408px, the combo box 414px and the date picker 440px.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78413, 75, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control287() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78488, 30, True})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Wraps the text box in a server-side div so page code can hide or show the text variant as a
    ''' unit through Me.GenericField2TextDiv. __BuildControlGenericField2Div adds it right after the
    ''' label cell closes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField2TextDiv = __ctrl

        ' 
        ' GenericField2TextDiv
        ' 
        __ctrl.ID = "GenericField2TextDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Adds the whitespace literal, the text box and the closing whitespace in that order.
        ' Rendering follows the add order, so the box sits between the two runs of indentation.
        __parser.AddParsedSubObject(__BuildControl__control286())

        __parser.AddParsedSubObject(Me.__BuildControlGenericField2())

        __parser.AddParsedSubObject(Me.__BuildControl__control287())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78333, 191, False})

        Return __ctrl

    End Function

End Class
End Namespace
