Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the server controls for one custom-field block of the password edit page, covering
    ''' the free-text, password, select-list, radio and date inputs and the HTML literals between
    ''' them. Each builder creates its control, stores it in the matching page field where one
    ''' exists, applies the page skin before setting its own properties, records trace data and
    ''' returns it. Container builders add their children through
    ''' IParserAccessor.AddParsedSubObject, and the order of those calls is the order in which the
    ''' children render. Opening and closing table tags are split across neighbouring literals, so
    ''' the markup only nests correctly when every builder runs in the listed sequence. The
    ''' free-text builder yields a five-row multiline box sized 408 by 75 pixels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FreeText() As TextBox
        Dim ctrl As New TextBox()
        ' Assigning the page field before configuring the control lets page code reach the same
        ' instance that ends up in the tree.
        Me.GenericField6FreeText = ctrl
        ' The skin is applied first so that the width, height and mode set below override any skin
        ' values for those properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6FreeText"
        ctrl.Width = New Unit(408.0R, UnitType.Pixel)
        ctrl.Height = New Unit(75.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        ' Every literal in this class passes True as the last trace element and every other
        ' control passes False; the numbers are forwarded unchanged.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 99154, 127, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control394() As LiteralControl
        ' Whitespace-only literal that keeps the rendered indentation after the free-text box.
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 99281, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FreeTextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField6FreeTextDiv = ctrl
        ctrl.ID = "GenericField6FreeTextDiv"
        ' Casting to IParserAccessor adds children the way parsed markup would, so they render in
        ' call order: leading literal, text box, then trailing literal.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control393())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6FreeText())
        parser.AddParsedSubObject(Me.__BuildControl__control394())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 99070, 247, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control395() As LiteralControl
        ' Renders an HTML comment as inert text between the free-text and password sections;
        ' browsers do not display it.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 99317, 85, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control396() As LiteralControl
        ' Opens a table, row and fixed 290px cell that are left open here and are closed only by
        ' the literals built in __BuildControl__control397 and __BuildControl__control400.
        Dim ctrl As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 99452, 240, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Password() As TextBox
        Dim ctrl As New TextBox()
        Me.GenericField6Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Password"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ' Password mode renders an input of type password, and ASP.NET does not write the Text
        ' value back into it when the page re-renders.
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ' AutoCompleteType.Disabled is paired with a literal autocomplete="off" attribute so the
        ' rendered input carries that attribute explicitly.
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 99692, 171, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control397() As LiteralControl
        ' Closes the 290px cell and opens a nested table whose top-aligned cells hold the
        ' clipboard, visibility and generate controls in turn.
        Dim ctrl As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 99863, 372, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard8() As HtmlGenericControl
        ' Plain div rather than a button, so its behaviour depends entirely on the custom
        ' attributes set below and on client script reading them.
        Dim ctrl As New HtmlGenericControl("div")
        Me.CopyClipboard8 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard8"
        ' passwordvalue and clipValue start out as empty strings; nothing in this class fills
        ' them.
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        ' The value joins the password box ID and a second segment with the ¿ character, so
        ' splitting on that character gives the ID as the first part.
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField6Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 100235, 244, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control398() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 100479, 188, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6VisibilityButton() As ImageButton
        ' Image button that posts back when clicked; because the Style attribute is set through
        ' IAttributeAccessor, it is written out as given rather than merged into the control's own
        ' style.
        Dim ctrl As New ImageButton()
        Me.GenericField6VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6VisibilityButton"
        ' The ~ prefix makes the image path relative to the application root, so it resolves the
        ' same from any page folder.
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ' The visibility and generate buttons share TabIndex 101, so browsers tab between them in
        ' document order.
        ctrl.TabIndex = CShort(101)
        ' Posting back from this button skips page validators, so toggling visibility works even
        ' while other fields fail validation.
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 100667, 229, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control399() As LiteralControl
        ' The leading non-breaking space adds a gap after the visibility button before its cell
        ' closes and the generate-password cell opens.
        Dim ctrl As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 100896, 140, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6GeneratePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.GenericField6GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CShort(101)
        ' As with the visibility button, generating a password posts back without running
        ' validation on the rest of the form.
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101036, 225, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As LiteralControl
        ' Closes the generate cell, the nested table, the outer cell and row, and the 290px table
        ' opened in __BuildControl__control396, in that nesting order.
        Dim ctrl As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101261, 282, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6PasswordDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField6PasswordDiv = ctrl
        ctrl.ID = "GenericField6PasswordDiv"
        Dim parser As IParserAccessor = ctrl
        ' Nine children alternate literal, control, literal and so on; moving any of them breaks
        ' the table nesting, because tags opened in one literal are closed in a later one.
        parser.AddParsedSubObject(Me.__BuildControl__control396())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6Password())
        parser.AddParsedSubObject(Me.__BuildControl__control397())
        parser.AddParsedSubObject(Me.__BuildControlCopyClipboard8())
        parser.AddParsedSubObject(Me.__BuildControl__control398())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6VisibilityButton())
        parser.AddParsedSubObject(Me.__BuildControl__control399())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6GeneratePasswordButton())
        parser.AddParsedSubObject(Me.__BuildControl__control400())
        ' The trace data is recorded only after all children are attached, so the div is traced
        ' with its full subtree in place.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 99402, 2147, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control401() As LiteralControl
        ' HTML comment literal marking the start of the select-list section; it is sent to the
        ' browser but not displayed.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101549, 88, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control402() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101685, 34, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Select() As Telerik.Web.UI.RadComboBox
        ' The Telerik combo box is stored in GenericField6Select and rendered with the Metro skin.
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        Me.GenericField6Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(414.0R, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        ' Contains filtering matches the typed text anywhere in an item's text, not only at its
        ' start.
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ' With custom text disallowed, only a listed item can be chosen, and first-match
        ' highlighting is switched off.
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ' These strings name client-side JavaScript functions that the combo box calls on focus,
        ' after items are requested and before the drop-down closes; the functions must exist in
        ' the page script under exactly these names.
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101719, 455, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control403() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102174, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6SelectDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField6SelectDiv = ctrl
        ctrl.ID = "GenericField6SelectDiv"
        Dim parser As IParserAccessor = ctrl
        ' Same three-part wrapper as the other inputs: indentation literal, control, closing
        ' indentation literal.
        parser.AddParsedSubObject(Me.__BuildControl__control402())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6Select())
        parser.AddParsedSubObject(Me.__BuildControl__control403())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101637, 573, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control404() As LiteralControl
        ' HTML comment literal that marks the radio-button section in the rendered output.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102210, 90, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control405() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102347, 34, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Radio() As RadioButtonList
        ' Flow layout with horizontal repeat renders the radio options inline in spans rather than
        ' inside a table.
        Dim ctrl As New RadioButtonList()
        Me.GenericField6Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Radio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.RepeatLayout = RepeatLayout.Flow
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102381, 177, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control406() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102558, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6RadioDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField6RadioDiv = ctrl
        ctrl.ID = "GenericField6RadioDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control405())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6Radio())
        parser.AddParsedSubObject(Me.__BuildControl__control406())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102300, 294, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control407() As LiteralControl
        ' HTML comment literal that marks the date-picker section in the rendered output.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102594, 88, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control408() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102750, 34, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Receives the picker's DateInput child and only sets its ID, giving the inner input a fixed
    ''' identifier.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control409(ByVal __ctrl As Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField6DateDateInput"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Date() As Telerik.Web.UI.RadDatePicker
        Dim ctrl As New Telerik.Web.UI.RadDatePicker()
        Me.GenericField6Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6Date"
        ' Inline vertical-align is set as a raw attribute, so it renders as given alongside the
        ' 440px width and Metro skin.
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New Unit(440.0R, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ' Configuring DateInput after the picker's ID is set keeps the child ID assignment
        ' separate from the picker's own ID.
        Me.__BuildControl__control409(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102784, 286, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control410() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103070, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6DateDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField6DateDiv = ctrl
        ctrl.ID = "GenericField6DateDiv"
        ' The 440px div width matches the picker's own 440px width, so the container neither clips
        ' nor pads the picker.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control408())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6Date())
        parser.AddParsedSubObject(Me.__BuildControl__control410())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102682, 424, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control411() As LiteralControl
        ' Closes a cell, row and table left open by markup that precedes these builders; its tags
        ' must stay matched with whichever literal opens that table.
        Dim ctrl As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103106, 98, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Div() As HtmlGenericControl
        ' Outer block for this field, with 5px of bottom padding separating it from the next
        ' field.
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField6Div = ctrl
        ctrl.ID = "GenericField6Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim parser As IParserAccessor = ctrl
        ' The children come in pairs of a literal followed by a div or control: label and required
        ' marker, then the text, free-text, password, select, radio and date divs, with a closing
        ' literal at the end.
        parser.AddParsedSubObject(Me.__BuildControl__control387())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6Label())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6_Required())
        parser.AddParsedSubObject(Me.__BuildControl__control389())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6TextDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control392())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6FreeTextDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control395())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6PasswordDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control401())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6SelectDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control404())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6RadioDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control407())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6DateDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control411())
        ' All input divs are created on every build regardless of field type; this method chooses
        ' none of them.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 98111, 5099, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control412() As LiteralControl
        ' Whitespace literal that separates this field's block from the following table markup.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103210, 16, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control413() As LiteralControl
        ' Opens a 645px-wide table whose first top-aligned cell is fixed at 140px and holds an
        ' inner 140px div; the div, cell, row and table are all left open for later literals to
        ' close.
        Dim ctrl As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103297, 272, True})
        Return ctrl
    End Function
End Class
End Namespace
