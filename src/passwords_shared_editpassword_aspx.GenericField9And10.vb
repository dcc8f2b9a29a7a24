Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx

    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Returns a new literal whose markup ends the cell around the password box and
    ''' copy-to-clipboard element, then opens the top-aligned cell for the visibility button. The
    ''' text is written out verbatim at render time, so its tags must pair with the markup in the
    ''' other literals of the password container. The DebuggerNonUserCode attribute makes the
    ''' debugger step over this method.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control476() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        ' Hands the new control and a fixed array of values to the page's trace-data hook before
        ' returning. Every function builder here ends this way, with the last flag True for
        ' literals and False for server controls.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115826, 188, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the image button beside the field-9 password box and stores it in
    ''' GenericField9VisibilityButton, so page code and event handlers reach the same instance. It
    ''' is returned for the password container to add as a child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9VisibilityButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        Me.GenericField9VisibilityButton = New System.Web.UI.WebControls.ImageButton
        __ctrl = Me.GenericField9VisibilityButton
        ' The stylesheet skin is applied before any property is set, so the ID, image, tooltip and
        ' other values assigned below override what the theme supplies. Moving this call after
        ' them would let the skin's values win.
        __ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9VisibilityButton.ID = "GenericField9VisibilityButton"
        Me.GenericField9VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Me.GenericField9VisibilityButton.ToolTip = "Click to toggle password visibility"
        ' The generate button below uses the same tab index of 101, so browsers order the two
        ' buttons by their position in the markup.
        Me.GenericField9VisibilityButton.TabIndex = CType(101, Short)
        ' Clicking this button posts back without running page validators, so visibility can be
        ' toggled while other fields are still empty or invalid.
        Me.GenericField9VisibilityButton.CausesValidation = False
        ' Set through IAttributeAccessor, the style is written as a raw attribute on the rendered
        ' element rather than through the typed Style collection.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116014, 229, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Non-breaking space that ends the visibility-button cell, then a new top-aligned cell for the
    ''' generate button. This literal has to sit between the two buttons in the child list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control477() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116243, 140, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the second image button of the field-9 password row and keeps it in
    ''' GenericField9GeneratePasswordButton. This method sets only its look and behaviour flags; no
    ''' click handler is attached here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9GeneratePasswordButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        Me.GenericField9GeneratePasswordButton = New System.Web.UI.WebControls.ImageButton
        __ctrl = Me.GenericField9GeneratePasswordButton
        __ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9GeneratePasswordButton.ID = "GenericField9GeneratePasswordButton"
        Me.GenericField9GeneratePasswordButton.ImageUrl = "~/images/generatepassword.png"
        Me.GenericField9GeneratePasswordButton.ToolTip = "Click to generate a new password"
        Me.GenericField9GeneratePasswordButton.TabIndex = CType(101, Short)
        ' As with the visibility button, this postback skips validation, so a new password can be
        ' requested before the rest of the form is valid.
        Me.GenericField9GeneratePasswordButton.CausesValidation = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116383, 225, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the generate-button cell and its row, then two nested tables with the cell and row
    ''' between them. Because it ends that structure, it must remain the last child added to the
    ''' password container.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control478() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116608, 282, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the field-9 password container as a div with a fixed ID. Its children are added in
    ''' render order, alternating markup literals with the password box, the clipboard element and
    ''' the two image buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9PasswordDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField9PasswordDiv = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField9PasswordDiv
        Me.GenericField9PasswordDiv.ID = "GenericField9PasswordDiv"

        ' The parser accessor is the div itself viewed through IParserAccessor, so adding through
        ' it appends to the div's own child list.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control474
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' AddParsedSubObject appends in call order, and children render in that order. Reordering
        ' any of these steps would place the table markup carried by the literals around the wrong
        ' controls.
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlGenericField9Password
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control475
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlCopyClipboard11
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control476
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.ImageButton
        __ctrl6 = Me.__BuildControlGenericField9VisibilityButton
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control477
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.WebControls.ImageButton
        __ctrl8 = Me.__BuildControlGenericField9GeneratePasswordButton
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control478
        __parser.AddParsedSubObject(__ctrl9)

        ' The trace call comes only after all nine children are attached, so it records the
        ' finished container.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114748, 2148, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Markup between the password container and the select-list container: blank lines plus an
    ''' HTML comment, sent to the browser unchanged.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control479() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116896, 88, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal; it affects only the indentation of the rendered HTML, not the
    ''' layout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control480() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117032, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the field-9 drop-down as a RadComboBox, kept in GenericField9Select, with a fixed
    ''' width, the Metro skin and a set of client-side hooks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Select() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        Me.GenericField9Select = New Telerik.Web.UI.RadComboBox
        __ctrl = Me.GenericField9Select
        __ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9Select.ID = "GenericField9Select"
        ' Skin here is the combo box's own property, separate from the theme skin applied above;
        ' it selects the control library's visual set.
        Me.GenericField9Select.Skin = "Metro"
        Me.GenericField9Select.CausesValidation = False
        Me.GenericField9Select.Width = New System.Web.UI.WebControls.Unit(414, System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxHeight caps the open drop-down at 220 pixels, so a long item list scrolls inside it
        ' instead of stretching the page.
        Me.GenericField9Select.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        ' Contains filtering narrows the list to items whose text includes the typed characters
        ' anywhere, not only at the start.
        Me.GenericField9Select.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ' Custom text is disallowed, so the value is restricted to listed items. With
        ' MarkFirstMatch off, typing does not auto-select the first matching item.
        Me.GenericField9Select.AllowCustomText = False
        Me.GenericField9Select.MarkFirstMatch = False
        ' These three strings name JavaScript functions the control calls in the browser: on
        ' focus, after items are requested, and while the drop-down is closing. Renaming one
        ' requires renaming the matching function in the page's script.
        Me.GenericField9Select.OnClientFocus = "OnClientFocus"
        Me.GenericField9Select.OnClientItemsRequested = "onItemsRequested"
        Me.GenericField9Select.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117066, 455, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control481() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117521, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the combo box in its own div between two whitespace literals. This gives the select
    ''' variant of field 9 a single server-side element, distinct from the other input variants.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9SelectDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField9SelectDiv = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField9SelectDiv
        Me.GenericField9SelectDiv.ID = "GenericField9SelectDiv"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control480
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBox
        __ctrl2 = Me.__BuildControlGenericField9Select
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control481
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116984, 573, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Marks the start of the radio-button variant in the rendered HTML; like the other comment
    ''' literals, it carries no layout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control482() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117557, 90, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control483() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117694, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the field-9 radio list, kept in GenericField9Radio. No items are added in this
    ''' method.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Radio() As System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList
        Me.GenericField9Radio = New System.Web.UI.WebControls.RadioButtonList
        __ctrl = Me.GenericField9Radio
        __ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9Radio.ID = "GenericField9Radio"
        ' Horizontal repetition with Flow layout renders the buttons side by side as inline
        ' elements rather than in a table, so they wrap within the 410-pixel width set below.
        Me.GenericField9Radio.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.GenericField9Radio.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
        Me.GenericField9Radio.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117728, 177, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control484() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117905, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Container for the radio variant: the list sits between two whitespace literals, inside a div
    ''' kept in GenericField9RadioDiv.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9RadioDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField9RadioDiv = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField9RadioDiv
        Me.GenericField9RadioDiv.ID = "GenericField9RadioDiv"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control483
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
        __ctrl2 = Me.__BuildControlGenericField9Radio
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control484
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117647, 294, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control485() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117941, 88, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control486() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118097, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Gives the date picker's inner text input a fixed ID. It receives the picker's existing
    ''' DateInput object rather than creating one, so it can only run after the picker has been
    ''' constructed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control487(ByVal __ctrl As Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField9DateDateInput"
    End Sub

    ''' <summary>
    ''' Builds the field-9 date picker, kept in GenericField9Date, 440 pixels wide with the Metro
    ''' skin.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Date() As Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Telerik.Web.UI.RadDatePicker
        Me.GenericField9Date = New Telerik.Web.UI.RadDatePicker
        __ctrl = Me.GenericField9Date
        __ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9Date.ID = "GenericField9Date"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        Me.GenericField9Date.Width = New System.Web.UI.WebControls.Unit(440, System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField9Date.Skin = "Metro"
        ' The inner input is configured after the picker's own properties, through the helper
        ' above, giving it the ID GenericField9DateDateInput.
        __BuildControl__control487(Me.GenericField9Date.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118131, 286, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control488() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118417, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Date-variant container. Its inline width of 440px matches the picker's width of 440 pixels,
    ''' so the two values line up.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9DateDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField9DateDiv = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField9DateDiv
        Me.GenericField9DateDiv.ID = "GenericField9DateDiv"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control486
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadDatePicker
        __ctrl2 = Me.__BuildControlGenericField9Date
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control488
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118029, 424, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the value cell, its row and the table around the whole field-9 block. It must be the
    ''' final child of GenericField9Div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control489() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118453, 98, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the whole field-9 block: a div with 5 pixels of bottom padding holding the label and
    ''' required marker. After them come the input variant containers in turn (text, free text,
    ''' password, select list, radio buttons, date picker), each preceded by a markup literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField9Div = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField9Div
        Me.GenericField9Div.ID = "GenericField9Div"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")

        ' The first literal, label, required marker and text container come from other builders of
        ' this partial class; this method only fixes their order.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control465
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlGenericField9Label
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Calling each builder is what creates its control and assigns its page field. A field
        ' such as GenericField9Select therefore stays Nothing until this method has run.
        __ctrl3 = Me.__BuildControlGenericField9_Required
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control467
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlGenericField9TextDiv
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control470
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlGenericField9FreeTextDiv
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control473
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The password container is itself the composite built above; adding it here places its
        ' nested tables between the free-text and select-list variants.
        __ctrl9 = Me.__BuildControlGenericField9PasswordDiv
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control479
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl11 = Me.__BuildControlGenericField9SelectDiv
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control482
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl13 = Me.__BuildControlGenericField9RadioDiv
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control485
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl15 = Me.__BuildControlGenericField9DateDiv
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control489
        __parser.AddParsedSubObject(__ctrl16)

        ' Traced last, after all sixteen children have been attached.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113457, 5100, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace separating the field-9 block from the field-10 block.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control490() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118557, 16, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the field-10 layout table, 645 pixels wide. Its top-aligned 140-pixel first cell
    ''' contains a 140-pixel div that the label and required marker go into.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control491() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118645, 272, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Field-10 label with fixed text; because the skin is applied first, the ID and text set
    ''' afterwards take effect.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Label() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        Me.GenericField10Label = New System.Web.UI.WebControls.Label
        __ctrl = Me.GenericField10Label
        __ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10Label.ID = "GenericField10Label"
        Me.GenericField10Label.Text = "Generic Field 10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118917, 87, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Single asterisk shown inside the required-field span.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control492() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119076, 1, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Span with the CSS class requiredField wrapping the asterisk literal. It is kept in
    ''' GenericField10_Required, separate from the label's own field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Required() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField10_Required = New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        __ctrl = Me.GenericField10_Required
        Me.GenericField10_Required.ID = "GenericField10_Required"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control492
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119004, 80, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the 140-pixel label div and its cell, then opens the top-aligned value cell where the
    ''' field-10 text variant begins.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control493() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119084, 175, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control494() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119306, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Plain text box for field 10, 410 pixels wide, kept in GenericField10. Unlike the field-9
    ''' combo box, it sets no client-side hooks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        Me.GenericField10 = New System.Web.UI.WebControls.TextBox
        __ctrl = Me.GenericField10
        __ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10.ID = "GenericField10"
        Me.GenericField10.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119340, 76, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control495() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119416, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text-variant container for field 10, assembled like the field-9 containers: whitespace
    ''' literal, text box, whitespace literal, in call order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10TextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Me.GenericField10TextDiv = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl = Me.GenericField10TextDiv
        Me.GenericField10TextDiv.ID = "GenericField10TextDiv"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control494
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlGenericField10
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control495
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119259, 193, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' HTML comment literal that starts the field-10 free-text variant in the rendered page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control496() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119452, 86, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Indentation literal for the field-10 free-text container. Each call returns a new instance,
    ''' because a control can belong to only one parent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control497() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119589, 34, True})
        Return __ctrl
    End Function

End Class
End Namespace
