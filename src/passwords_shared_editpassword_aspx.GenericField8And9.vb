Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Select() As Global.Telerik.Web.UI.RadComboBox
        ' Telerik combo box for field 8's select-list variant, stored in GenericField8Select. The
        ' skin is applied first so that the explicit settings below override theme values.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        GenericField8Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Select"
        ctrl.Skin = "Metro"
        ' CausesValidation = False means choosing an item does not run the page's validators.
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(414.0, UnitType.Pixel)
        ' MaxHeight caps the drop-down at 220px; longer item lists scroll instead of stretching
        ' the page.
        ctrl.MaxHeight = New Unit(220.0, UnitType.Pixel)
        ' Contains filtering keeps items whose text includes the typed text anywhere; typing "abc"
        ' keeps an item named "xabcx". AllowCustomText False stops typed text from becoming the
        ' value, and MarkFirstMatch False leaves the first match unhighlighted.
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ' These three strings are names of client-side JavaScript functions the page must define.
        ' The combo box calls them on focus, after items are requested, and as the drop-down
        ' closes, so renaming a function in script needs the same change here.
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111950, 455, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As LiteralControl
        ' Whitespace literal after the combo box inside the select div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112405, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8SelectDiv() As HtmlGenericControl
        ' Select-list wrapper. The opening whitespace literal is built first, then the combo box,
        ' then the closing literal. The locals only hold each child until it is added; the
        ' AddParsedSubObject calls fix the render order.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField8SelectDiv = ctrl
        ctrl.ID = "GenericField8SelectDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control454()
        Dim childControl As Global.Telerik.Web.UI.RadComboBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField8Select()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control455()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111868, 573, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control456() As LiteralControl
        ' Separator and HTML comment placed before the radio-button div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112441, 90, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control457() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112578, 34, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Radio() As RadioButtonList
        ' Horizontal radio-button list for field 8. Flow layout renders the items inline in spans
        ' rather than inside an HTML table. No items are added here, so the list is empty until
        ' items are supplied at run time.
        Dim ctrl As RadioButtonList = New RadioButtonList()
        GenericField8Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Radio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.RepeatLayout = RepeatLayout.Flow
        ctrl.Width = New Unit(410.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112612, 177, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control458() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112789, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8RadioDiv() As HtmlGenericControl
        ' Radio wrapper, built like the select wrapper (whitespace, list, whitespace) and stored
        ' in GenericField8RadioDiv.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField8RadioDiv = ctrl
        ctrl.ID = "GenericField8RadioDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control457()
        Dim childControl As RadioButtonList
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField8Radio()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control458()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112531, 294, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control459() As LiteralControl
        ' Separator and HTML comment placed before the date-picker div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112825, 88, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control460() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112981, 34, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control461(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField8DateDateInput"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Date() As Global.Telerik.Web.UI.RadDatePicker
        ' Telerik date picker for field 8: middle vertical alignment, 440px wide, Metro skin. Its
        ' DateInput ID is set through __BuildControl__control461 before the picker is returned.
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker = New Global.Telerik.Web.UI.RadDatePicker()
        GenericField8Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Date"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New Unit(440.0, UnitType.Pixel)
        ctrl.Skin = "Metro"
        __BuildControl__control461(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113015, 286, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control462() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113301, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8DateDiv() As HtmlGenericControl
        ' Wraps the date picker in a div whose width: 440px style equals the picker's 440px width.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField8DateDiv = ctrl
        ctrl.ID = "GenericField8DateDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control460()
        Dim childControl As Global.Telerik.Web.UI.RadDatePicker
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField8Date()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control462()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112913, 424, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control463() As LiteralControl
        ' Closes the input cell, row and table opened by __BuildControl__control439 and
        ' __BuildControl__control441, so it must remain the last child added to GenericField8Div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113337, 98, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Div() As HtmlGenericControl
        ' Builds the complete field 8 row. The locals are declared in a different order from their
        ' use; only the AddParsedSubObject sequence matters. That sequence is opening table
        ' markup, label, required span, then the text, free-text, password, select, radio and date
        ' divs, each after its separator literal, and finally the closing markup.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField8Div = ctrl
        ctrl.ID = "GenericField8Div"
        ' A bottom padding of 5px separates this row from the field 9 row, matching
        ' GenericField7Div.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control439()
        Dim literal453 As LiteralControl
        Dim selectDiv As HtmlGenericControl
        Dim literal456 As LiteralControl
        Dim radioDiv As HtmlGenericControl
        Dim literal459 As LiteralControl
        Dim dateDiv As HtmlGenericControl
        Dim literal463 As LiteralControl
        Dim fieldLabel As Label
        Dim requiredSpan As HtmlGenericControl
        Dim literal441 As LiteralControl
        Dim textDiv As HtmlGenericControl
        Dim literal444 As LiteralControl
        Dim freeTextDiv As HtmlGenericControl
        Dim literal447 As LiteralControl
        Dim passwordDiv As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        ' The opening literal starts the table and label div that literal441 later closes, so
        ' those two must bracket the label and the required span.
        parser.AddParsedSubObject(openingLiteral)
        fieldLabel = __BuildControlGenericField8Label()
        parser.AddParsedSubObject(fieldLabel)
        requiredSpan = __BuildControlGenericField8_Required()
        parser.AddParsedSubObject(requiredSpan)
        literal441 = __BuildControl__control441()
        parser.AddParsedSubObject(literal441)
        textDiv = __BuildControlGenericField8TextDiv()
        parser.AddParsedSubObject(textDiv)
        literal444 = __BuildControl__control444()
        parser.AddParsedSubObject(literal444)
        freeTextDiv = __BuildControlGenericField8FreeTextDiv()
        parser.AddParsedSubObject(freeTextDiv)
        literal447 = __BuildControl__control447()
        parser.AddParsedSubObject(literal447)
        passwordDiv = __BuildControlGenericField8PasswordDiv()
        parser.AddParsedSubObject(passwordDiv)
        literal453 = __BuildControl__control453()
        parser.AddParsedSubObject(literal453)
        selectDiv = __BuildControlGenericField8SelectDiv()
        parser.AddParsedSubObject(selectDiv)
        literal456 = __BuildControl__control456()
        parser.AddParsedSubObject(literal456)
        radioDiv = __BuildControlGenericField8RadioDiv()
        parser.AddParsedSubObject(radioDiv)
        literal459 = __BuildControl__control459()
        parser.AddParsedSubObject(literal459)
        dateDiv = __BuildControlGenericField8DateDiv()
        parser.AddParsedSubObject(dateDiv)
        literal463 = __BuildControl__control463()
        parser.AddParsedSubObject(literal463)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108341, 5100, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control464() As LiteralControl
        ' Blank-line literal placed between the field 8 and field 9 rows.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113441, 16, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control465() As LiteralControl
        ' Opens field 9's row with the same 645px table and 140px label column used for field 8.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113528, 272, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Label() As Label
        ' Caption label for field 9, reachable through GenericField9Label and skinned before its
        ' ID and text are set.
        Dim ctrl As Label = New Label()
        GenericField9Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Label"
        ctrl.Text = "Generic Field 9"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113800, 85, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control466() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113956, 1, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Required() As HtmlGenericControl
        ' Required-marker span for field 9, with class requiredField around an asterisk literal.
        ' It is exposed as GenericField9_Required so it can be hidden separately from other
        ' fields.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        GenericField9_Required = ctrl
        ctrl.ID = "GenericField9_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim markerLiteral As LiteralControl = __BuildControl__control466()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(markerLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113885, 79, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control467() As LiteralControl
        ' Closes field 9's label div and cell and opens the top-aligned input cell for its variant
        ' divs.
        Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113964, 175, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control468() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114185, 34, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9() As TextBox
        ' Single-line text box for field 9, 410px wide like field 8's.
        Dim ctrl As TextBox = New TextBox()
        GenericField9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9"
        ctrl.Width = New Unit(410.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114219, 75, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114294, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9TextDiv() As HtmlGenericControl
        ' Text-box wrapper for field 9, built as whitespace, box, whitespace, and stored in
        ' GenericField9TextDiv.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField9TextDiv = ctrl
        ctrl.ID = "GenericField9TextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control468()
        Dim childControl As TextBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField9()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control469()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114139, 191, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114330, 86, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control471() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114466, 34, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FreeText() As TextBox
        ' Multi-line field 9 input sized 408 by 75 pixels with Rows = 5, matching field 8's
        ' free-text box.
        Dim ctrl As TextBox = New TextBox()
        GenericField9FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FreeText"
        ctrl.Width = New Unit(408.0, UnitType.Pixel)
        ctrl.Height = New Unit(75.0, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114500, 127, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control472() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114627, 30, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FreeTextDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField9FreeTextDiv = ctrl
        ctrl.ID = "GenericField9FreeTextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control471()
        Dim childControl As TextBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField9FreeText()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control472()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114416, 247, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control473() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114663, 85, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As LiteralControl
        ' Opens field 9's password table: a 290px cell for the box, with the button cell opened
        ' next by __BuildControl__control475.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114798, 240, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Password() As TextBox
        ' Masked password box for field 9. As with field 8, autocomplete is turned off through
        ' both AutoCompleteType and a raw autocomplete attribute, and Password mode does not
        ' render the value back into the page.
        Dim ctrl As TextBox = New TextBox()
        GenericField9Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Password"
        ctrl.Width = New Unit(410.0, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115038, 171, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control475() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115209, 372, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard11() As HtmlGenericControl
        ' Copy-to-clipboard div for field 9's password, built like CopyClipboard10, with class
        ' multiple and empty passwordvalue and clipValue attributes.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        CopyClipboard11 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard11"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        ' Splitting commandargument on ¿ gives "GenericField9Password" first, the ID assigned in
        ' __BuildControlGenericField9Password. Renaming that password box requires the same change
        ' in this string.
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField9Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115581, 245, False})
        Return ctrl
    End Function

End Class
End Namespace
