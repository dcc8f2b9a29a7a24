' Builds the server-side control tree for two stacked field rows of a password editing page: the
' select, radio and date inputs of field 4 together with the div that gathers all of field 4, and
' then the label, required marker, text, free-text and password inputs of field 5, plus a
' copy-to-clipboard div beside that password box. Each builder function creates one control,
' stores it in the page field of the same name where there is one, sets its ID and look, and
' returns it. Container builders call their child builders in a fixed order and attach each result
' through IParserAccessor.AddParsedSubObject, so call order is render order. LiteralControl
' builders return fixed markup (line breaks with indentation, HTML comments, and the table tags
' that lay out each field row) that sits between the server controls. Each builder function passes
' its control to __PageInspector_SetTraceData just before returning it.
Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits passwords_Shared_editpassword

    '''<summary>
    '''GenericField4Select control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' Storing the instance in the page field before any further setup gives page code a handle
        ' to this exact combo box, the same object that GenericField4SelectDiv later adds as a
        ' child.
        Me.GenericField4Select = __ctrl
        ' The page's style sheet theme skin is applied first, so every property set after this
        ' line overrides any value the skin gave.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField4Select"
        __ctrl.Skin = "Metro"
        ' A postback raised by this combo box does not run the page's validators.
        __ctrl.CausesValidation = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(414, System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxHeight caps the open dropdown list at 220 pixels, and a longer item list scrolls
        ' inside that height instead of growing the list.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        ' With the Contains filter, typed text keeps the items that hold it anywhere in their
        ' text, so typing "net" keeps an item "Internet" as well as one starting with "net".
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ' The chosen value has to come from the item list; typed text serves only as the filter
        ' set above.
        __ctrl.AllowCustomText = False
        ' With this off, the combo box does not highlight the first matching item while the user
        ' types.
        __ctrl.MarkFirstMatch = False
        ' The three strings are names of client-side JavaScript functions the combo box calls on
        ' focus, after items are requested and while the dropdown closes; a rename on either side
        ' needs the other changed to match.
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        ' The object array passes the control first; across these builders the last flag is True
        ' for literal markup and False for server controls.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 91489, 455, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control351.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' A newline plus indentation, so the rendered HTML keeps the layout of the page markup; it
        ' changes only whitespace, not what the browser shows.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 91944, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField4SelectDiv control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4SelectDiv = __ctrl
        __ctrl.ID = "GenericField4SelectDiv"
        ' Casting to IParserAccessor gives access to AddParsedSubObject, which appends each built
        ' child to this div's child controls in call order.
        Dim __parser1 As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser1.AddParsedSubObject(Me.__BuildControl__control350)
        ' The select sits between two whitespace literals, the same literal-control-literal
        ' pattern every input wrapper div in this class follows.
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4Select)
        __parser1.AddParsedSubObject(Me.__BuildControl__control351)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 91407, 573, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control352.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The HTML comment inside this literal is sent to the browser unchanged and marks where
        ' the radio block starts in the rendered page.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 91980, 90, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control353.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92117, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField4Radio control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField4Radio = __ctrl
        ' The theme skin goes on first here too, so the layout settings below win over it.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField4Radio"
        ' Horizontal direction with Flow layout renders the radio items side by side inside inline
        ' elements rather than as rows of a table.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        ' 410 pixels is the same width given to the plain text and password boxes, so the input
        ' column lines up.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92151, 177, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control354.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control354() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92328, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField4RadioDiv control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4RadioDiv = __ctrl
        __ctrl.ID = "GenericField4RadioDiv"
        Dim __parser1 As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The radio list is added between its two whitespace literals; its items are not set here,
        ' so the list renders empty until items are added to GenericField4Radio.
        __parser1.AddParsedSubObject(Me.__BuildControl__control353)
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4Radio)
        __parser1.AddParsedSubObject(Me.__BuildControl__control354)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92070, 294, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control355.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Another HTML comment passed through to the browser, this one marking the date picker
        ' block.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92364, 88, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control356.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control356() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92520, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control357.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control357(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        ' This Sub only names a child input that already exists; it receives the picker's own
        ' DateInput rather than creating a control, so it returns nothing and makes no trace call.
        __ctrl.ID = "GenericField4DateDateInput"
    End Sub

    '''<summary>
    '''GenericField4Date control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField4Date = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField4Date"
        ' The style goes in as a raw attribute; vertical-align: middle lines the picker up with
        ' the content around it on the same line.
        __ctrl.Attributes.Add("Style", "vertical-align: middle;")
        ' The 440 pixel width matches the inline width of GenericField4DateDiv, so the picker
        ' fills its wrapper exactly.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        ' This runs after the picker is created so that DateInput refers to the picker's own
        ' input, which then gets the ID GenericField4DateDateInput.
        __BuildControl__control357(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92554, 286, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control358.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92840, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField4DateDiv control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4DateDiv = __ctrl
        __ctrl.ID = "GenericField4DateDiv"
        ' The wrapper's fixed 440 pixel width is the same as the picker's width; changing one
        ' without the other leaves a gap or an overflow.
        __ctrl.Attributes.Add("style", "width: 440px;")
        Dim __parser1 As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser1.AddParsedSubObject(Me.__BuildControl__control356)
        ' Date picker between its whitespace literals, the last input wrapper of field 4.
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4Date)
        __parser1.AddParsedSubObject(Me.__BuildControl__control358)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92452, 424, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control359.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Closes the input cell, the row and the table of field 4's layout; it has to pair with
        ' the table opened before field 4's label, or every later row nests inside the unclosed
        ' table.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92876, 98, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField4Div control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' GenericField4Div is the outer container of field 4, holding the label, the marker and
        ' the six input wrappers built in this class and before it.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4Div = __ctrl
        __ctrl.ID = "GenericField4Div"
        ' Bottom padding of 5 pixels spaces field 4 from the row that follows it.
        __ctrl.Attributes.Add("style", "padding-bottom: 5px;")
        Dim __parser1 As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' Child order is render order: label, required marker, then one wrapper div per input kind
        ' (text, free text, password, select, radio, date), with literal markup between them.
        __parser1.AddParsedSubObject(Me.__BuildControl__control335)
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4Label)
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4_Required)
        __parser1.AddParsedSubObject(Me.__BuildControl__control337)
        ' Each input kind sits in its own div with an ID, so page code can show or hide that whole
        ' kind through that one div.
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4TextDiv)
        ' The literals between the wrapper divs carry the blank lines and HTML comments that
        ' separate the input kinds.
        __parser1.AddParsedSubObject(Me.__BuildControl__control340)
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4FreeTextDiv)
        __parser1.AddParsedSubObject(Me.__BuildControl__control343)
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4PasswordDiv)
        __parser1.AddParsedSubObject(Me.__BuildControl__control349)
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4SelectDiv)
        __parser1.AddParsedSubObject(Me.__BuildControl__control352)
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4RadioDiv)
        __parser1.AddParsedSubObject(Me.__BuildControl__control355)
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField4DateDiv)
        __parser1.AddParsedSubObject(Me.__BuildControl__control359)
        ' The whole of field 4 is in place only once this div and all the children above it are
        ' built; the page field GenericField4Div is set at its top.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 87881, 5099, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control360.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control360() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Blank lines plus indentation between the end of field 4 and the markup that opens field
        ' 5.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 92980, 16, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control361.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control361() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Opens field 5's 645 pixel layout table with a top-aligned 140 pixel label cell; that
        ' leaves 645 minus 140, or 505 pixels, for the input cell, enough for the 408 to 440 pixel
        ' inputs used here.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;" & _
            """>" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93067, 272, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5Label control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField5Label = __ctrl
        ' The skin comes first, so the Text set below replaces any skin text.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Label"
        ' Default caption; page code can replace it through the GenericField5Label field.
        __ctrl.Text = "Generic Field 5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93339, 85, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control362.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control362() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The asterisk text that the required marker span shows.
        __ctrl = New System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93495, 1, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5_Required control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The marker is a span with an ID so it can be shown or hidden on its own, apart from the
        ' label beside it.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField5_Required = __ctrl
        __ctrl.ID = "GenericField5_Required"
        ' The requiredField class is the hook for styling the asterisk.
        __ctrl.Attributes.Add("class", "requiredField")
        Dim __parser1 As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser1.AddParsedSubObject(Me.__BuildControl__control362)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93424, 79, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control363.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control363() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Closes the 140 pixel label div and its cell, then opens the top-aligned input cell where
        ' field 5's input wrappers follow in turn.
        __ctrl = New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-ali" & _
            "gn: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93503, 175, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control364.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control364() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93724, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5 control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' GenericField5 is the field's plain single-line text box, the first of its input kinds.
        Me.GenericField5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5"
        ' Same 410 pixel width as the other single-line inputs.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93758, 75, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control365.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control365() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93833, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5TextDiv control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5TextDiv = __ctrl
        __ctrl.ID = "GenericField5TextDiv"
        Dim __parser1 As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser1.AddParsedSubObject(Me.__BuildControl__control364)
        ' The text box between its two whitespace literals, the same pattern as field 4's
        ' wrappers.
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5)
        __parser1.AddParsedSubObject(Me.__BuildControl__control365)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93678, 191, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control366.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control366() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' HTML comment passed through to the browser marking the free-text block.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93869, 86, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control367.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control367() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94005, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5FreeText control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField5FreeText = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5FreeText"
        ' The width is 408 pixels, two less than the 410 pixel single-line boxes.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(408, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(75, System.Web.UI.WebControls.UnitType.Pixel)
        ' MultiLine mode renders a textarea; Rows = 5 sets its row count, while the 75 pixel
        ' Height sets its rendered height.
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94039, 127, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control368.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control368() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94166, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5FreeTextDiv control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5FreeTextDiv = __ctrl
        __ctrl.ID = "GenericField5FreeTextDiv"
        Dim __parser1 As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser1.AddParsedSubObject(Me.__BuildControl__control367)
        ' The multi-line box between its whitespace literals inside GenericField5FreeTextDiv.
        __parser1.AddParsedSubObject(Me.__BuildControlGenericField5FreeText)
        __parser1.AddParsedSubObject(Me.__BuildControl__control368)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93955, 247, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control369.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control369() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' HTML comment passed through to the browser marking the password block.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94202, 85, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control370.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control370() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Opens a nested table for the password row: a 290 pixel cell for the password box, with a
        ' second cell following for the copy control.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border" & _
            "=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & _
            "" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94337, 240, True})
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField5Password control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Password() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField5Password = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Password"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        ' Password mode masks the typed characters, and ASP.NET does not write a password text
        ' box's Text back into the rendered page, so the box comes back empty after a postback
        ' unless the value is restored some other way.
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        ' The floatLeft class floats the box to the left inside its cell.
        __ctrl.CssClass = "floatLeft"
        ' Autocomplete is turned off twice: through AutoCompleteType and through a literal
        ' autocomplete="off" attribute that is written straight into the rendered input.
        __ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        __ctrl.Attributes.Add("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94577, 171, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Generated control __control371.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control371() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Closes the password cell, then opens a second cell holding an inner table whose
        ' top-aligned cell receives the CopyClipboard7 div.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                        " & _
            "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                           " & _
            "                         <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94748, 372, True})
        Return __ctrl
    End Function

    '''<summary>
    '''CopyClipboard7 control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' CopyClipboard7 is a plain div with no child controls; everything it carries is in the
        ' attributes set below, for client script to read.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard7 = __ctrl
        ' Attributes on an HtmlGenericControl render after its id, in the order they are added
        ' here.
        __ctrl.Attributes.Add("class", "multiple")
        __ctrl.ID = "CopyClipboard7"
        ' passwordvalue and clipValue both start empty, and nothing in this builder fills them.
        __ctrl.Attributes.Add("passwordvalue", "")
        ' The title attribute is the tooltip the browser shows when hovering over the div.
        __ctrl.Attributes.Add("title", "Copy to clipboard")
        __ctrl.Attributes.Add("clipValue", "")
        ' The value is GenericField5Password, the ID given to the password box above, then a ¿
        ' character and a second segment; since the ID is written in literally, renaming the
        ' password box's ID needs this string changed too.
        __ctrl.Attributes.Add("commandargument", "GenericField5Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        ' Small left and top margins place the copy icon just off the password box.
        __ctrl.Attributes.Add("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95120, 244, False})
        Return __ctrl
    End Function

End Class
End Namespace
