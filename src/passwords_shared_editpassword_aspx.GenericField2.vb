' Builds the server controls and static HTML for one group of value inputs on the password edit
' page: a multi-line text box, a password box with copy, show and generate buttons, a drop-down
' list, a radio list and a date picker, each in its own div inside GenericField2Div. Leaf builders
' create a control, store it in the page's field, apply the stylesheet skin, set properties and
' return it. Container builders call them and append the results through
' IParserAccessor.AddParsedSubObject, and that call order is the render order. LiteralControls
' carry the HTML between controls, so one table's opening and closing tags can sit in different
' literals.
Namespace ASP
    Partial Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        ''' <summary>
        ''' Returns a new literal on each call. Its HTML comment and whitespace reach the browser
        ''' unchanged, just ahead of GenericField2FreeTextDiv inside GenericField2Div.
        ''' DebuggerNonUserCode lets a debugger running with Just My Code step over this builder and
        ''' every other builder here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control288() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
          
          ' The trace call takes the control, Nothing, two fixed integers and a flag. Every
          ' LiteralControl here passes True as the flag, while every TextBox, button, Telerik
          ' control and div passes False.
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78524, 86, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Leading whitespace that becomes the first child of GenericField2FreeTextDiv, before the
        ''' free-text box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control289() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78660, 34, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' The new TextBox is stored in GenericField2FreeText before any property is set, so the
        ''' page field and the child later added to GenericField2FreeTextDiv are the same instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2FreeText() As System.Web.UI.WebControls.TextBox

          Dim __ctrl As System.Web.UI.WebControls.TextBox
          __ctrl = New System.Web.UI.WebControls.TextBox
          Me.GenericField2FreeText = __ctrl
          ' The stylesheet skin is applied before the assignments below, so each explicit property
          ' set afterwards overrides any value the skin gave that property.
          __ctrl.ApplyStyleSheetSkin(Me)
          __ctrl.ID = "GenericField2FreeText"
          ' At 408 px, this box is two pixels narrower than the password box and the radio list,
          ' which both use 410 px.
          __ctrl.Width = New System.Web.UI.WebControls.Unit(408, System.Web.UI.WebControls.UnitType.Pixel)
          ' The 75px style height decides the rendered size, so changing Rows alone does not resize it.
          __ctrl.Height = New System.Web.UI.WebControls.Unit(75, System.Web.UI.WebControls.UnitType.Pixel)
          ' MultiLine makes the box render as a textarea, and Rows is written out as that
          ' textarea's rows attribute.
          __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
          __ctrl.Rows = 5
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78694, 127, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Trailing whitespace that becomes the last child of GenericField2FreeTextDiv.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control290() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78821, 30, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' The div is stored as the page field GenericField2FreeTextDiv and receives three
        ''' children: whitespace, the free-text TextBox, then whitespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2FreeTextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

          Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
          Me.GenericField2FreeTextDiv = __ctrl
          __ctrl.ID = "GenericField2FreeTextDiv"
          ' Each AddParsedSubObject call appends to the end of the div's children, so the order of
          ' the calls below is the order the children render in.
          Dim __parser As System.Web.UI.IParserAccessor = __ctrl
          
          Dim __ctrl1 As System.Web.UI.LiteralControl
          __ctrl1 = __BuildControl__control289
          __parser.AddParsedSubObject(__ctrl1)
          
          Dim __ctrl2 As System.Web.UI.WebControls.TextBox
          __ctrl2 = __BuildControlGenericField2FreeText
          __parser.AddParsedSubObject(__ctrl2)
          
          Dim __ctrl3 As System.Web.UI.LiteralControl
          __ctrl3 = __BuildControl__control290
          __parser.AddParsedSubObject(__ctrl3)
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78610, 247, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Marks the start of the password group with an HTML comment. It renders between
        ''' GenericField2FreeTextDiv and GenericField2PasswordDiv.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control291() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78857, 85, True)
          Return __ctrl
        
        End Function
        
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control292() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          ' Opens an outer table, a row and a 290px cell around the password box.
          ' __BuildControl__control293 closes the cell, __BuildControl__control296 the rest. The adds in
          ' __BuildControlGenericField2PasswordDiv must keep this order, or the emitted tags will
          ' not nest.
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78992, 240, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Builds the password entry box and stores it in GenericField2Password. In Password mode
        ''' ASP.NET renders an input of type password and does not write the TextBox's Text back
        ''' into the page, so a value set on the server is not shown to the user after a postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Password() As System.Web.UI.WebControls.TextBox

          Dim __ctrl As System.Web.UI.WebControls.TextBox
          __ctrl = New System.Web.UI.WebControls.TextBox
          Me.GenericField2Password = __ctrl
          __ctrl.ApplyStyleSheetSkin(Me)
          ' This ID also appears in the commandargument attribute of CopyClipboard4, so a rename
          ' here has to be carried over there.
          __ctrl.ID = "GenericField2Password"
          __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
          __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
          __ctrl.CssClass = "floatLeft"
          ' AutoCompleteType.Disabled and the explicit autocomplete attribute below both ask the
          ' browser not to offer or store entries for this box.
          __ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79232, 171, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Closes the 290 px cell and opens the outer row's second cell. Inside that cell it opens
        ''' a one-row table whose first top-aligned cell receives CopyClipboard4.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control293() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79403, 372, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' CopyClipboard4 is a plain HTML div, so every value set here is written out as a raw
        ''' attribute. The passwordvalue and clipValue attributes start out empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCopyClipboard4() As System.Web.UI.HtmlControls.HtmlGenericControl

          Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
          Me.CopyClipboard4 = __ctrl
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
          __ctrl.ID = "CopyClipboard4"
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
          ' The text before the '¿' separator is the password TextBox's ID, GenericField2Password;
          ' the text after it is fixed.
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField2Password¿Filler_So_Split_Works_In_Clipboard.min.js")
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 79775, 244, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Closes the copy cell and opens the second top-aligned cell, which receives the
        ''' visibility button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control294() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80019, 188, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Builds the visibility ImageButton, which posts back when clicked. Because
        ''' CausesValidation is False, the page validators are not run for that postback, so the
        ''' button still works while other fields hold invalid input.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2VisibilityButton() As System.Web.UI.WebControls.ImageButton

          Dim __ctrl As System.Web.UI.WebControls.ImageButton
          __ctrl = New System.Web.UI.WebControls.ImageButton
          Me.GenericField2VisibilityButton = __ctrl
          __ctrl.ApplyStyleSheetSkin(Me)
          __ctrl.ID = "GenericField2VisibilityButton"
          ' The leading ~ is resolved against the application root when the image URL is rendered.
          __ctrl.ImageUrl = "~/images/zoomin.png"
          __ctrl.ToolTip = "Click to toggle password visibility"
          ' This button and the generate button both use TabIndex 101. Browsers order elements
          ' that share a positive tabindex by document position, so keyboard focus reaches this
          ' button first, and both come ahead of elements with no tabindex.
          __ctrl.TabIndex = CType(101, Short)
          __ctrl.CausesValidation = False
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80207, 229, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' The &amp;nbsp; follows the visibility button inside its cell. The literal then closes
        ''' that cell and opens the third top-aligned cell, which receives the generate button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control295() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80436, 140, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Set up like the visibility button except for its image, tooltip and 5 px left margin. It
        ''' also posts back without running validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2GeneratePasswordButton() As System.Web.UI.WebControls.ImageButton

          Dim __ctrl As System.Web.UI.WebControls.ImageButton
          __ctrl = New System.Web.UI.WebControls.ImageButton
          Me.GenericField2GeneratePasswordButton = __ctrl
          __ctrl.ApplyStyleSheetSkin(Me)
          __ctrl.ID = "GenericField2GeneratePasswordButton"
          __ctrl.ImageUrl = "~/images/generatepassword.png"
          __ctrl.ToolTip = "Click to generate a new password"
          __ctrl.TabIndex = CType(101, Short)
          __ctrl.CausesValidation = False
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80576, 225, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' The leading &amp;nbsp; trails the generate button inside its cell, as the previous
        ''' literal does for the visibility button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control296() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          ' Closes, in reverse order, the generate cell opened by __BuildControl__control295, the
          ' inner row and table and the outer cell opened by __BuildControl__control293, then the
          ' outer row and table opened by __BuildControl__control292.
          __ctrl = New System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 80801, 282, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Assembles the password group from nine children in which literals and controls
        ''' alternate. The sequence is: table open, password box, cell switch with the inner table
        ''' open, copy div, cell switch, visibility button, cell switch, generate button, then the
        ''' closing literal. Moving a control to another slot puts it in a different table cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2PasswordDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

          Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
          Me.GenericField2PasswordDiv = __ctrl
          __ctrl.ID = "GenericField2PasswordDiv"
          Dim __parser As System.Web.UI.IParserAccessor = __ctrl
          
          Dim __ctrl1 As System.Web.UI.LiteralControl
          __ctrl1 = __BuildControl__control292
          __parser.AddParsedSubObject(__ctrl1)
          
          Dim __ctrl2 As System.Web.UI.WebControls.TextBox
          __ctrl2 = __BuildControlGenericField2Password
          __parser.AddParsedSubObject(__ctrl2)
          
          Dim __ctrl3 As System.Web.UI.LiteralControl
          __ctrl3 = __BuildControl__control293
          __parser.AddParsedSubObject(__ctrl3)
          
          Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl4 = __BuildControlCopyClipboard4
          __parser.AddParsedSubObject(__ctrl4)
          
          Dim __ctrl5 As System.Web.UI.LiteralControl
          __ctrl5 = __BuildControl__control294
          __parser.AddParsedSubObject(__ctrl5)
          
          Dim __ctrl6 As System.Web.UI.WebControls.ImageButton
          __ctrl6 = __BuildControlGenericField2VisibilityButton
          __parser.AddParsedSubObject(__ctrl6)
          
          Dim __ctrl7 As System.Web.UI.LiteralControl
          __ctrl7 = __BuildControl__control295
          __parser.AddParsedSubObject(__ctrl7)
          
          Dim __ctrl8 As System.Web.UI.WebControls.ImageButton
          __ctrl8 = __BuildControlGenericField2GeneratePasswordButton
          __parser.AddParsedSubObject(__ctrl8)
          
          Dim __ctrl9 As System.Web.UI.LiteralControl
          __ctrl9 = __BuildControl__control296
          __parser.AddParsedSubObject(__ctrl9)
          
          ' As in every container here, the trace call comes only after the last child has been
          ' attached.
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 78942, 2147, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Marks the start of the select group with an HTML comment. It renders between
        ''' GenericField2PasswordDiv and GenericField2SelectDiv.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control297() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81089, 88, True)
          Return __ctrl
        
        End Function
        
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control298() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81225, 34, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Builds the Telerik RadComboBox and stores it in GenericField2Select before configuring
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Select() As Telerik.Web.UI.RadComboBox

          Dim __ctrl As Telerik.Web.UI.RadComboBox
          __ctrl = New Telerik.Web.UI.RadComboBox
          Me.GenericField2Select = __ctrl
          __ctrl.ApplyStyleSheetSkin(Me)
          __ctrl.ID = "GenericField2Select"
          ' Skin is set after ApplyStyleSheetSkin, so the Metro skin name replaces any skin name
          ' the stylesheet skin supplied.
          __ctrl.Skin = "Metro"
          __ctrl.CausesValidation = False
          __ctrl.Width = New System.Web.UI.WebControls.Unit(414, System.Web.UI.WebControls.UnitType.Pixel)
          ' MaxHeight caps the open drop-down at 220 px; a longer item list scrolls inside that
          ' height.
          __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
          ' With the Contains filter, typing narrows the list to items whose text contains the
          ' typed characters anywhere. For example, typing "ana" keeps "Banana" and "Canada" but
          ' drops "Denver".
          __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
          ' With AllowCustomText False, the box takes its value only from a list item, not from
          ' free typing. With MarkFirstMatch False, the first matching item is not highlighted
          ' automatically as the user types.
          __ctrl.AllowCustomText = False
          __ctrl.MarkFirstMatch = False
          ' These three strings are names of client-side JavaScript functions that the combo box
          ' calls on focus, after items are requested and as the drop-down closes. The page must
          ' define functions with exactly these names.
          __ctrl.OnClientFocus = "OnClientFocus"
          __ctrl.OnClientItemsRequested = "onItemsRequested"
          __ctrl.OnClientDropDownClosing = "onDropDownClosing"
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81259, 455, False)
          Return __ctrl
        
        End Function
        
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control299() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81714, 30, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Wraps the combo box between two whitespace literals and stores the div in
        ''' GenericField2SelectDiv.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2SelectDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

          Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
          Me.GenericField2SelectDiv = __ctrl
          __ctrl.ID = "GenericField2SelectDiv"
          Dim __parser As System.Web.UI.IParserAccessor = __ctrl
          
          Dim __ctrl1 As System.Web.UI.LiteralControl
          __ctrl1 = __BuildControl__control298
          __parser.AddParsedSubObject(__ctrl1)
          
          Dim __ctrl2 As Telerik.Web.UI.RadComboBox
          __ctrl2 = __BuildControlGenericField2Select
          __parser.AddParsedSubObject(__ctrl2)
          
          Dim __ctrl3 As System.Web.UI.LiteralControl
          __ctrl3 = __BuildControl__control299
          __parser.AddParsedSubObject(__ctrl3)
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81177, 573, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Marks the start of the radio group with an HTML comment, rendered after
        ''' GenericField2SelectDiv.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control300() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81750, 90, True)
          Return __ctrl
        
        End Function
        
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control301() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81887, 34, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' No items are added here, so the list renders no radio buttons until items are supplied
        ''' to GenericField2Radio.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Radio() As System.Web.UI.WebControls.RadioButtonList

          Dim __ctrl As System.Web.UI.WebControls.RadioButtonList
          __ctrl = New System.Web.UI.WebControls.RadioButtonList
          Me.GenericField2Radio = __ctrl
          __ctrl.ApplyStyleSheetSkin(Me)
          __ctrl.ID = "GenericField2Radio"
          ' Horizontal direction combined with Flow layout places the items side by side inside a
          ' span instead of a table.
          __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
          __ctrl.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
          __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81921, 177, False)
          Return __ctrl
        
        End Function
        
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control302() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82098, 30, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Wraps the radio list between two whitespace literals and stores the div in
        ''' GenericField2RadioDiv.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2RadioDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

          Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
          Me.GenericField2RadioDiv = __ctrl
          __ctrl.ID = "GenericField2RadioDiv"
          Dim __parser As System.Web.UI.IParserAccessor = __ctrl
          
          Dim __ctrl1 As System.Web.UI.LiteralControl
          __ctrl1 = __BuildControl__control301
          __parser.AddParsedSubObject(__ctrl1)
          
          Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
          __ctrl2 = __BuildControlGenericField2Radio
          __parser.AddParsedSubObject(__ctrl2)
          
          Dim __ctrl3 As System.Web.UI.LiteralControl
          __ctrl3 = __BuildControl__control302
          __parser.AddParsedSubObject(__ctrl3)
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 81840, 294, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Marks the start of the date group with an HTML comment, rendered after
        ''' GenericField2RadioDiv.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control303() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82134, 88, True)
          Return __ctrl
        
        End Function
        
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control304() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82290, 34, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Receives the date picker's existing DateInput and only sets its ID; it creates nothing.
        ''' It therefore has to be given the DateInput of a picker that has already been
        ''' constructed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control305(ByVal __ctrl As Telerik.Web.UI.RadDateInput)

          __ctrl.ID = "GenericField2DateDateInput"
        
        End Sub
        
        ''' <summary>
        ''' Builds the Telerik RadDatePicker and stores it in GenericField2Date before configuring
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Date() As Telerik.Web.UI.RadDatePicker

          Dim __ctrl As Telerik.Web.UI.RadDatePicker
          __ctrl = New Telerik.Web.UI.RadDatePicker
          Me.GenericField2Date = __ctrl
          __ctrl.ApplyStyleSheetSkin(Me)
          __ctrl.ID = "GenericField2Date"
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
          ' At 440 px, the picker matches the inline width of GenericField2DateDiv and is the
          ' widest input in this group (408, 410, 414, 410 and 440 px).
          __ctrl.Width = New System.Web.UI.WebControls.Unit(440, System.Web.UI.WebControls.UnitType.Pixel)
          __ctrl.Skin = "Metro"
          ' The DateInput belongs to this picker, so its ID is set here, before the picker is
          ' returned and added to GenericField2DateDiv.
          __BuildControl__control305(__ctrl.DateInput)
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82324, 286, False)
          Return __ctrl
        
        End Function
        
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control306() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82610, 30, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' This is the only per-input wrapper div here that carries an inline width. Its 440 px
        ''' equals the picker's own width.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2DateDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

          Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
          Me.GenericField2DateDiv = __ctrl
          __ctrl.ID = "GenericField2DateDiv"
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
          Dim __parser As System.Web.UI.IParserAccessor = __ctrl
          
          Dim __ctrl1 As System.Web.UI.LiteralControl
          __ctrl1 = __BuildControl__control304
          __parser.AddParsedSubObject(__ctrl1)
          
          Dim __ctrl2 As Telerik.Web.UI.RadDatePicker
          __ctrl2 = __BuildControlGenericField2Date
          __parser.AddParsedSubObject(__ctrl2)
          
          Dim __ctrl3 As System.Web.UI.LiteralControl
          __ctrl3 = __BuildControl__control306
          __parser.AddParsedSubObject(__ctrl3)
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82222, 424, False)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Contains only closing tags, for a table cell, a row and a table. None of the literals in
        ''' the free-text, password, select, radio or date groups opens these elements, so where
        ''' this literal sits decides which open elements it closes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control307() As System.Web.UI.LiteralControl

          Dim __ctrl As System.Web.UI.LiteralControl
          __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 82646, 98, True)
          Return __ctrl
        
        End Function
        
        ''' <summary>
        ''' Root of this group: builds GenericField2Div with 5 px bottom padding and appends sixteen
        ''' children in order. The first five come from __BuildControl__control283,
        ''' __BuildControlGenericField2Label, __BuildControlGenericField2_Required,
        ''' __BuildControl__control285 and __BuildControlGenericField2TextDiv. Each group after that
        ''' is a commented literal followed by its div, in the order free text, password, select,
        ''' radio, date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Div() As System.Web.UI.HtmlControls.HtmlGenericControl

          Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
          Me.GenericField2Div = __ctrl
          __ctrl.ID = "GenericField2Div"
          CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
          Dim __parser As System.Web.UI.IParserAccessor = __ctrl
          
          Dim __ctrl1 As System.Web.UI.LiteralControl
          __ctrl1 = __BuildControl__control283
          __parser.AddParsedSubObject(__ctrl1)
          
          Dim __ctrl2 As System.Web.UI.WebControls.Label
          __ctrl2 = __BuildControlGenericField2Label
          __parser.AddParsedSubObject(__ctrl2)
          
          Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl3 = __BuildControlGenericField2_Required
          __parser.AddParsedSubObject(__ctrl3)
          
          Dim __ctrl4 As System.Web.UI.LiteralControl
          __ctrl4 = __BuildControl__control285
          __parser.AddParsedSubObject(__ctrl4)
          
          Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl5 = __BuildControlGenericField2TextDiv
          __parser.AddParsedSubObject(__ctrl5)
          
          Dim __ctrl6 As System.Web.UI.LiteralControl
          __ctrl6 = __BuildControl__control288
          __parser.AddParsedSubObject(__ctrl6)
          
          Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl7 = __BuildControlGenericField2FreeTextDiv
          __parser.AddParsedSubObject(__ctrl7)
          
          Dim __ctrl8 As System.Web.UI.LiteralControl
          __ctrl8 = __BuildControl__control291
          __parser.AddParsedSubObject(__ctrl8)
          
          Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl9 = __BuildControlGenericField2PasswordDiv
          __parser.AddParsedSubObject(__ctrl9)
          
          Dim __ctrl10 As System.Web.UI.LiteralControl
          __ctrl10 = __BuildControl__control297
          __parser.AddParsedSubObject(__ctrl10)
          
          Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl11 = __BuildControlGenericField2SelectDiv
          __parser.AddParsedSubObject(__ctrl11)
          
          Dim __ctrl12 As System.Web.UI.LiteralControl
          __ctrl12 = __BuildControl__control300
          __parser.AddParsedSubObject(__ctrl12)
          
          Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl13 = __BuildControlGenericField2RadioDiv
          __parser.AddParsedSubObject(__ctrl13)
          
          Dim __ctrl14 As System.Web.UI.LiteralControl
          __ctrl14 = __BuildControl__control303
          __parser.AddParsedSubObject(__ctrl14)
          
          Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlGenericControl
          __ctrl15 = __BuildControlGenericField2DateDiv
          __parser.AddParsedSubObject(__ctrl15)
          
          ' This literal must stay the final child, because its closing tags have to render after
          ' every group div.
          Dim __ctrl16 As System.Web.UI.LiteralControl
          __ctrl16 = __BuildControl__control307
          __parser.AddParsedSubObject(__ctrl16)
          
          Me.__PageInspector_SetTraceData(__ctrl, Nothing, 77651, 5099, False)
          Return __ctrl
        
        End Function
        
    End Class
End Namespace
