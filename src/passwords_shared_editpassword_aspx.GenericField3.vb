' Builds the markup for the field labelled "Generic Field 3" on the password edit page. It
' produces a label with a required marker, then separate divs for a single-line text box, a
' multi-line text box, a masked password box with copy, visibility and generate buttons, a
' drop-down list and a horizontal radio list. Each builder creates one control, stores it in the
' page's field of the same name, sets its properties, passes it to __PageInspector_SetTraceData
' and returns it. Container builders call their children's builders and add the results in order.
' Literal builders carry the raw HTML between controls, and tags one literal opens are closed by a
' later one, so the markup is well formed only when the pieces are added in the order shown.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Supplies the blank lines and indentation that come before the field's table in the rendered
    ''' HTML.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control308() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        ' Each builder passes the new control to __PageInspector_SetTraceData together with
        ' Nothing, two integers and a flag. The flag is True for every literal in this class and
        ' False for every other control.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82750, 16, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control309() As LiteralControl
        ' Opens a 645px table whose first cell holds a 140px div for the label. That div and cell
        ' are closed by the literal from __BuildControl__control311, which also opens the second
        ' cell, so edits to either string must keep the tags paired.
        Dim literal As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82837, 272, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3Label() As Label
        Dim ctrl As New Label()
        ' The page field is assigned before any property is set, so it refers to the same instance
        ' that is returned and later added to the control tree.
        GenericField3Label = ctrl
        ' The stylesheet skin is applied first, so the ID, text and other values set after this
        ' call take precedence over anything the skin sets.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Label"
        ctrl.Text = "Generic Field 3"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83109, 85, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control310() As LiteralControl
        ' This asterisk is the only content of the span built by
        ' __BuildControlGenericField3_Required.
        Dim literal As New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83265, 1, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3_Required() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        GenericField3_Required = ctrl
        ctrl.ID = "GenericField3_Required"
        ' The class is written as a raw attribute because HtmlGenericControl has no CssClass
        ' property.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        ' The asterisk literal is appended through IParserAccessor, the same path the page parser
        ' uses for nested markup, so it renders inside the span.
        Dim child As LiteralControl = __BuildControl__control310()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(child)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83194, 79, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control311() As LiteralControl
        ' Closes the 140px div and first cell opened by __BuildControl__control309, then opens the
        ' right-hand cell that holds the input areas below.
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83273, 175, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control312() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83494, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3() As TextBox
        Dim ctrl As New TextBox()
        GenericField3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3"
        ' The width is written into the element's style as 410px. The multi-line box uses 408px
        ' and the drop-down uses 414px, so the boxes are sized separately.
        ctrl.Width = New Unit(410, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83528, 75, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control313() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83603, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3TextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField3TextDiv = ctrl
        ctrl.ID = "GenericField3TextDiv"
        Dim parser As IParserAccessor = ctrl
        ' Children render in the order they are added, so this sequence (whitespace, text box,
        ' whitespace) places the box on its own indented line inside the div.
        parser.AddParsedSubObject(__BuildControl__control312())
        parser.AddParsedSubObject(__BuildControlGenericField3())
        parser.AddParsedSubObject(__BuildControl__control313())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83448, 191, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control314() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83639, 86, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control315() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83775, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3FreeText() As TextBox
        Dim ctrl As New TextBox()
        GenericField3FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FreeText"
        ctrl.Width = New Unit(408, UnitType.Pixel)
        ctrl.Height = New Unit(75, UnitType.Pixel)
        ' MultiLine mode renders a textarea instead of an input. Rows = 5 sets its rows attribute,
        ' while the 75px Height is written as a style, and the style governs the displayed height
        ' in browsers.
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83809, 127, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control316() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83936, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3FreeTextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField3FreeTextDiv = ctrl
        ctrl.ID = "GenericField3FreeTextDiv"
        Dim parser As IParserAccessor = ctrl
        ' Follows the same whitespace, control, whitespace pattern as
        ' __BuildControlGenericField3TextDiv, this time around the multi-line box.
        parser.AddParsedSubObject(__BuildControl__control315())
        parser.AddParsedSubObject(__BuildControlGenericField3FreeText())
        parser.AddParsedSubObject(__BuildControl__control316())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83725, 247, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control317() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83972, 85, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control318() As LiteralControl
        ' Opens a table whose first 290px cell holds the password box. Every tag opened here and
        ' in the literals that follow is closed by __BuildControl__control322.
        Dim literal As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 84107, 240, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3Password() As TextBox
        Dim ctrl As New TextBox()
        GenericField3Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Password"
        ctrl.Width = New Unit(410, UnitType.Pixel)
        ' Password mode renders an input of type password, and TextBox does not write its Text
        ' back into the page in this mode, so a typed value is not echoed after a postback.
        ctrl.TextMode = TextBoxMode.Password
        ' floatLeft is only a class name on the element, and its effect depends on the page's
        ' stylesheet.
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ' The raw autocomplete attribute is the one the browser receives: a masked box writes none
        ' for AutoCompleteType.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84347, 171, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control319() As LiteralControl
        ' Closes the password cell and opens a second cell containing a nested one-row table. Each
        ' of the three buttons gets its own top-aligned cell in that row.
        Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 84518, 372, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlCopyClipboard5() As HtmlGenericControl
        ' A plain div rather than a server button, so clicking it causes no postback of its own.
        ' It carries only attributes, and whatever acts on it reads those attributes in the
        ' browser.
        Dim ctrl As New HtmlGenericControl("div")
        CopyClipboard5 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard5"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        ' The value joins the password box's ID, GenericField3Password, and a second segment with
        ' a "¿" separator, so splitting on that character yields two parts. Keep the first part in
        ' step with the ID set in __BuildControlGenericField3Password.
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField3Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84890, 244, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control320() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85134, 188, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3VisibilityButton() As ImageButton
        ' An ImageButton posts the form back when clicked, so the visibility toggle is handled on
        ' the server through this control's events.
        Dim ctrl As New ImageButton()
        GenericField3VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ' Both image buttons use TabIndex 101. With equal tab indexes, browsers order them by
        ' their position in the document, so this button is reached before the generate button.
        ctrl.TabIndex = 101
        ' With CausesValidation off, the click posts back without running the page's validators.
        ' The toggle therefore works while other required fields are still empty.
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85322, 229, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control321() As LiteralControl
        ' The non-breaking space adds a gap after the visibility button before its cell closes and
        ' the generate button's cell opens.
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85551, 140, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3GeneratePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        GenericField3GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = 101
        ' As with the visibility button, generating a password does not trigger validation of the
        ' rest of the form.
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85691, 225, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control322() As LiteralControl
        ' Closes, in order, the generate button's cell, the nested row and table, the outer second
        ' cell, and the row and table opened by __BuildControl__control318.
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85916, 282, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3PasswordDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField3PasswordDiv = ctrl
        ctrl.ID = "GenericField3PasswordDiv"
        Dim parser As IParserAccessor = ctrl
        ' The adds alternate between literals and controls, giving this nesting: outer table >
        ' cell 1 (password box) | cell 2 > inner table > copy div | visibility button | generate
        ' button. Reordering these calls would break the tag pairing in the literals.
        parser.AddParsedSubObject(__BuildControl__control318())
        parser.AddParsedSubObject(__BuildControlGenericField3Password())
        parser.AddParsedSubObject(__BuildControl__control319())
        parser.AddParsedSubObject(__BuildControlCopyClipboard5())
        parser.AddParsedSubObject(__BuildControl__control320())
        parser.AddParsedSubObject(__BuildControlGenericField3VisibilityButton())
        parser.AddParsedSubObject(__BuildControl__control321())
        parser.AddParsedSubObject(__BuildControlGenericField3GeneratePasswordButton())
        parser.AddParsedSubObject(__BuildControl__control322())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84057, 2147, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control323() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86204, 88, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control324() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86340, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3Select() As Telerik.Web.UI.RadComboBox
        ' RadComboBox is a Telerik control, and it renders its own HTML and client script for the
        ' drop-down.
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        GenericField3Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Select"
        ' The explicit Metro skin sets the control's look through Telerik's skinning, which is
        ' separate from ApplyStyleSheetSkin above.
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(414, UnitType.Pixel)
        ' MaxHeight caps the open list at 220px, and longer lists scroll inside that height.
        ctrl.MaxHeight = New Unit(220, UnitType.Pixel)
        ' Contains filtering narrows the list to items whose text includes the typed characters
        ' anywhere. For example, typing "ar" keeps both "Archive" and "Shared".
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ' With custom text disallowed, the box accepts only an item from its list, so typed text
        ' that matches no item is not kept as the value.
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ' These three strings are names of JavaScript functions that the browser calls on focus,
        ' after items are requested and while the drop-down closes. Renaming a function in the
        ' page script means changing the matching string here.
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86374, 455, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control325() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86829, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3SelectDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField3SelectDiv = ctrl
        ctrl.ID = "GenericField3SelectDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control324())
        ' Wraps the drop-down the same way as the other input areas, so each area has its own div
        ' with a server ID.
        parser.AddParsedSubObject(__BuildControlGenericField3Select())
        parser.AddParsedSubObject(__BuildControl__control325())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86292, 573, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control326() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86865, 90, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control327() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87002, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3Radio() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        GenericField3Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Radio"
        ' Horizontal direction with Flow layout renders the items side by side as inline spans
        ' rather than as table cells, within the 410px width.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.RepeatLayout = RepeatLayout.Flow
        ctrl.Width = New Unit(410, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87036, 177, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control328() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87213, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField3RadioDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField3RadioDiv = ctrl
        ctrl.ID = "GenericField3RadioDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control327())
        ' The radio list gets no items here, so its choices must be added to GenericField3Radio
        ' before it renders.
        parser.AddParsedSubObject(__BuildControlGenericField3Radio())
        parser.AddParsedSubObject(__BuildControl__control328())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86955, 294, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control329() As LiteralControl
        ' Ends the radio area and writes an HTML comment heading the date picker section, followed
        ' by indentation for the next control added after this literal.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87249, 88, True})
        Return literal
    End Function

End Class
End Namespace
