' Builds the server-side control tree for part of a password edit form: a user name row, a
' description row, and a generic-field row whose value can appear as a single-line box, a
' multi-line box or a masked password box. Leaf builders create one control or one HTML fragment,
' store each named control in the page's matching field, and pass each new object to
' __PageInspector_SetTraceData. Container builders call leaf builders in a fixed sequence and add
' each result through IParserAccessor.AddParsedSubObject, so child order is render order. Literal
' fragments open and close tags across builder boundaries, so the markup is balanced only when
' that sequence is kept.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Each builder below makes one piece of the edit form; one for a named control also sets its
    ''' field. The LiteralControl pieces are raw HTML fragments that open or close tags, so they
    ''' only form valid markup when added in the order the container builders use.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As LiteralControl
        ' Opens a borderless table, its row and a 140px first cell holding a 140px floated div.
        ' UserNameDiv adds the label and star inside this div, and control248 closes it.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")
        ' The array holds the new object, Nothing, two integers and a Boolean. The Boolean is True
        ' for every literal fragment in this file and False for every named control.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 71039, 208, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserNameLabel() As Label
        Dim ctrl As Label = New Label()
        ' The page field is set before any property, so page code holds the same instance that
        ' goes into the tree.
        UserNameLabel = ctrl
        ' The skin is applied first, so the Text set below replaces any value the skin
        ' supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserNameLabel"
        ctrl.Text = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71247, 73, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As LiteralControl
        ' A bare asterisk. It becomes the only child of the UserName_Required span, which gives it
        ' the requiredField class.
        Dim literal As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 71386, 1, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        UserName_Required = ctrl
        ctrl.ID = "UserName_Required"
        ' HtmlGenericControl has no typed property for the class, so it is written as a raw
        ' attribute and renders as class="requiredField".
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control247()
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        ' The asterisk is appended as the span's only child, so it renders as <span ...
        ' class="requiredField">*</span>.
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71320, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As LiteralControl
        ' Closes the label div and the 140px cell, then opens a 418px cell holding a 275px floated
        ' div. The first two cells of the row total 140 + 418 = 558px.
        Dim literal As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 71394, 147, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserName() As TextBox
        Dim ctrl As TextBox = New TextBox()
        UserName = ctrl
        ' Properties assigned after the skin is applied override it, so the 410px width and the
        ' 255-character limit hold whatever the skin sets.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ' MaxLength renders as maxlength="255" on the input, which only limits typing in the
        ' browser.
        ctrl.MaxLength = 255
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ' Setting the attribute through IAttributeAccessor writes autocomplete="off" straight into
        ' the rendered tag, independent of how AutoCompleteType is rendered.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71541, 133, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As LiteralControl
        ' Closes the text box's div and cell and opens a third, unsized cell for the
        ' CopyClipboard2 div. The trailing tabs only shape the rendered source.
        Dim literal As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "    " & vbTab & vbTab & vbTab & vbTab & vbTab)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 71674, 70, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        CopyClipboard2 = ctrl
        ' The class, style, title, clipValue and commandargument values are all raw attributes,
        ' rendered into the div's tag as written.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 1px; margin-top: 2px;")
        ctrl.ID = "CopyClipboard2"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy UserName to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        ' The value has two parts joined by ¿, and the first part is UserName, the ID of the text
        ' box that __BuildControlUserName builds.
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "UserName¿Filler_So_Split_Works_In_Clipboard.min.js")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71744, 223, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As LiteralControl
        ' This closes the last cell, and the row and table opened by the first fragment in this group.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbTab & "                </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 71967, 91, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserNameDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        UserNameDiv = ctrl
        ctrl.ID = "UserNameDiv"
        ' The fixed 30px height matches the height given to DescriptionDiv, so the two rows are
        ' the same height.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control246()
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        ' Children render in the order they are appended: opening fragment, label, required star,
        ' cell break, text box, cell break, copy div, closing fragment. Reordering or dropping a
        ' fragment leaves the table tags unbalanced.
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(__BuildControlUserNameLabel())
        parser.AddParsedSubObject(__BuildControlUserName_Required())
        parser.AddParsedSubObject(__BuildControl__control248())
        parser.AddParsedSubObject(__BuildControlUserName())
        parser.AddParsedSubObject(__BuildControl__control249())
        parser.AddParsedSubObject(__BuildControlCopyClipboard2())
        parser.AddParsedSubObject(__BuildControl__control250())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70980, 1084, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As LiteralControl
        ' Holds only a line break and spaces.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72064, 14, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As LiteralControl
        ' Unlike the user name row, this row places label and box in two floated divs rather than
        ' a table. The 140px width lines the label column up with the 140px cell above.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72140, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Label
        Dim ctrl As Label = New Label()
        Label10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label10"
        ctrl.Text = "Description"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72198, 70, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72337, 1, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Description_Required = ctrl
        ctrl.ID = "Description_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control253()
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72268, 77, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As LiteralControl
        ' Closes the 140px label div and opens an unsized floated div for the description box.
        Dim literal As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72345, 50, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Description = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ' Same 410px width and 255-character limit as UserName, but with no autocomplete settings,
        ' so the browser applies its default.
        ctrl.MaxLength = 255
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72395, 89, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As LiteralControl
        ' Closes the floated box div. The outer DescriptionDiv tag is rendered and closed by the
        ' HtmlGenericControl itself, not by a fragment.
        Dim literal As LiteralControl = New LiteralControl("</div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72484, 20, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        DescriptionDiv = ctrl
        ctrl.ID = "DescriptionDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control252()
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        ' The order is opening div fragment, label, star, div break, text box, closing fragment.
        ' Each fragment closes what its neighbour opened, so all six must stay in this sequence.
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(__BuildControlLabel10())
        parser.AddParsedSubObject(__BuildControlDescription_Required())
        parser.AddParsedSubObject(__BuildControl__control254())
        parser.AddParsedSubObject(__BuildControlDescription())
        parser.AddParsedSubObject(__BuildControl__control255())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72078, 432, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72510, 14, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As LiteralControl
        ' Opens a 645px table whose first cell is 140px, leaving 645 - 140 = 505px for the value
        ' cell. Top alignment keeps the label at the top when the 75px multi-line box makes the
        ' row taller.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72595, 272, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Label() As Label
        Dim ctrl As Label = New Label()
        GenericField1Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Label"
        ctrl.Text = "Generic Field 1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72867, 85, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73023, 1, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Required() As HtmlGenericControl
        ' Same pattern as UserName_Required: a requiredField span wrapping the asterisk from
        ' control258.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        GenericField1_Required = ctrl
        ctrl.ID = "GenericField1_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control258()
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72952, 79, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As LiteralControl
        ' Closes the label div and first cell, then opens the top-aligned value cell. The HTML
        ' comment is plain text in the literal, so it reaches the browser.
        Dim literal As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73031, 175, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73252, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1() As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1"
        ' No MaxLength is set here, so unlike UserName and Description no maxlength attribute is
        ' rendered and the browser does not cap the input length.
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73286, 75, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73361, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1TextDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField1TextDiv = ctrl
        ' This div wraps only the single-line variant, and the GenericField1TextDiv field gives
        ' page code one named container for it.
        ctrl.ID = "GenericField1TextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control260()
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(__BuildControlGenericField1())
        parser.AddParsedSubObject(__BuildControl__control261())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73206, 191, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As LiteralControl
        ' Like the fragment before the text variant, this carries an HTML comment that is sent to
        ' the browser as part of the page source.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73397, 86, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73533, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FreeText() As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField1FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FreeText"
        ' This box is 408px wide, while the text and password variants are 410px.
        ctrl.Width = New Unit(408.0R, UnitType.Pixel)
        ctrl.Height = New Unit(75.0R, UnitType.Pixel)
        ' MultiLine makes the control render as a textarea, where rows="5" and the 75px style
        ' height both apply. 75px over 5 rows is 15px per row.
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73567, 127, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73694, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FreeTextDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField1FreeTextDiv = ctrl
        ctrl.ID = "GenericField1FreeTextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control263()
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(__BuildControlGenericField1FreeText())
        parser.AddParsedSubObject(__BuildControl__control264())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73483, 247, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73730, 85, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As LiteralControl
        ' Opens a nested table inside the value cell, with a 290px first cell for the password
        ' box.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73865, 240, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Password() As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField1Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Password"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ' Password mode renders an input of type password, and ASP.NET does not write the Text
        ' value back into it, so a typed value is not shown again after a postback.
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ' As with UserName, the raw autocomplete="off" attribute is written alongside the
        ' AutoCompleteType setting.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 74105, 171, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As LiteralControl
        ' Closes the 290px cell and opens a second cell holding a further table, row and
        ' top-aligned cell. Together with the previous fragment, this leaves two tables, two rows
        ' and two cells open, so fragments appended after it must close them innermost first.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 74276, 372, True})
        Return literal
    End Function

End Class
End Namespace
