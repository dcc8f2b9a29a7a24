Namespace ASP
    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        ''' <summary>
        ''' Builds the last entry of the minute list. Its display text and its submitted value are
        ''' both "59", so reading Text or Value of the selected item gives the same two-digit
        ''' string, which Integer.Parse turns into 59.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control761() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            ' The page's stylesheet skin is applied before the explicit Text and Value
            ' assignments, so those assignments win over any skin setting for the same property.
            item.ApplyStyleSheetSkin(Me)
            item.Text = "59"
            item.Value = "59"
            ' This runs only after every property is set, so the trace call receives the finished
            ' item; the same step ends each Function builder in this file.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160505, 48, False})
            Return item
        End Function

        ''' <summary>
        ''' Fills a combo's item collection by calling sixty item builders, control702 through
        ''' control761, in ascending order. Items show in the drop-down in the order they are added,
        ''' so reordering these calls reorders what the user sees. Nothing clears the collection
        ''' first, so a second call would append another sixty entries.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control701(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
            items.Add(__BuildControl__control702())
            items.Add(__BuildControl__control703())
            items.Add(__BuildControl__control704())
            items.Add(__BuildControl__control705())
            items.Add(__BuildControl__control706())
            items.Add(__BuildControl__control707())
            items.Add(__BuildControl__control708())
            items.Add(__BuildControl__control709())
            items.Add(__BuildControl__control710())
            items.Add(__BuildControl__control711())
            items.Add(__BuildControl__control712())
            items.Add(__BuildControl__control713())
            items.Add(__BuildControl__control714())
            items.Add(__BuildControl__control715())
            items.Add(__BuildControl__control716())
            items.Add(__BuildControl__control717())
            items.Add(__BuildControl__control718())
            items.Add(__BuildControl__control719())
            items.Add(__BuildControl__control720())
            items.Add(__BuildControl__control721())
            items.Add(__BuildControl__control722())
            items.Add(__BuildControl__control723())
            items.Add(__BuildControl__control724())
            items.Add(__BuildControl__control725())
            items.Add(__BuildControl__control726())
            items.Add(__BuildControl__control727())
            items.Add(__BuildControl__control728())
            items.Add(__BuildControl__control729())
            items.Add(__BuildControl__control730())
            items.Add(__BuildControl__control731())
            items.Add(__BuildControl__control732())
            items.Add(__BuildControl__control733())
            items.Add(__BuildControl__control734())
            items.Add(__BuildControl__control735())
            items.Add(__BuildControl__control736())
            items.Add(__BuildControl__control737())
            items.Add(__BuildControl__control738())
            items.Add(__BuildControl__control739())
            items.Add(__BuildControl__control740())
            items.Add(__BuildControl__control741())
            items.Add(__BuildControl__control742())
            items.Add(__BuildControl__control743())
            items.Add(__BuildControl__control744())
            items.Add(__BuildControl__control745())
            items.Add(__BuildControl__control746())
            items.Add(__BuildControl__control747())
            items.Add(__BuildControl__control748())
            items.Add(__BuildControl__control749())
            items.Add(__BuildControl__control750())
            items.Add(__BuildControl__control751())
            items.Add(__BuildControl__control752())
            items.Add(__BuildControl__control753())
            items.Add(__BuildControl__control754())
            items.Add(__BuildControl__control755())
            items.Add(__BuildControl__control756())
            items.Add(__BuildControl__control757())
            items.Add(__BuildControl__control758())
            items.Add(__BuildControl__control759())
            items.Add(__BuildControl__control760())
            ' The last call adds the "59" entry built above, which closes the list.
            items.Add(__BuildControl__control761())
        End Sub

        ''' <summary>
        ''' Creates the minute selector for the reset schedule row. The new instance goes into the
        ''' AG_MinuteRadComboBox field at once, so page code that uses the field works on the same
        ''' object that Div1 later inserts into the control tree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAG_MinuteRadComboBox() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            AG_MinuteRadComboBox = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "AG_MinuteRadComboBox"
            ' The closed box is 45 px wide, enough for a two-digit minute. The open list is 280 px
            ' and carries the multipleRowsColumns CSS class, which gives the sixty entries far
            ' more room than the box itself.
            combo.Skin = "Metro"
            Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
            combo.Width = size
            size = New System.Web.UI.WebControls.Unit(280.0R, System.Web.UI.WebControls.UnitType.Pixel)
            combo.DropDownWidth = size
            combo.DropDownCssClass = "multipleRowsColumns"
            ' Items are added after the visual properties. The combo's own Items collection is
            ' passed to the filler, so the entries belong to this control.
            __BuildControl__control701(combo.Items)
            Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 154471, 6200, False})
            Return combo
        End Function

        ''' <summary>
        ''' Renders right after the minute combo. With Div1's order, the row reads: minute combo,
        ''' "Minute, and add", the day-count box, then "Days to the Expiry Date". The &amp;nbsp;
        ''' keeps a visible space after the combo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control762() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                &nbsp;Minute, and add" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 160671, 89, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the day-count box stored in AddDaysToExpiryDate. It starts with the text "90",
        ''' so an unedited form posts the string "90". Code that reads Text must convert it to a
        ''' number itself, because a plain TextBox does no numeric checking.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAddDaysToExpiryDate() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            AddDaysToExpiryDate = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "AddDaysToExpiryDate"
            Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(30.0R, System.Web.UI.WebControls.UnitType.Pixel)
            textBox.Width = size
            ' MaxLength caps typed input at 255 characters in the browser. That is far more than
            ' the 30 px box shows; a value such as "365" fits easily.
            textBox.MaxLength = 255
            textBox.Text = "90"
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 160760, 106, False})
            Return textBox
        End Function

        ''' <summary>
        ''' Emits the words that follow the day-count box plus two closing div tags. The server
        ''' treats these tags as plain text, so the matching opening tags must come from other
        ''' literal text in the same output for the HTML to nest correctly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control763() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                Days to the Expiry Date" & vbCrLf & "                            </div>" & vbCrLf & "                        </div>" & vbCrLf & "                           " & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 160866, 180, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the schedule container div and stores it in the Div1 field before filling it. It
        ''' adds nine children in a fixed order: an opening literal, the EnablePasswordResetSchedule
        ''' checkbox, then literals alternating with the hour combo, the minute combo and the days
        ''' box, and finally a closing literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDiv1() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Div1 = div
            div.ID = "Div1"
            ' The inline padding is set through IAttributeAccessor, so it is written out as a raw
            ' style attribute rather than through a typed style property.
            DirectCast(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            ' The intro literal is built before the parser reference exists. It is still the first
            ' child added, so it renders at the top of the div.
            Dim introLiteral As System.Web.UI.LiteralControl = __BuildControl__control673()
            Dim scheduleCheckBox As System.Web.UI.WebControls.CheckBox
            Dim hourLiteral As System.Web.UI.LiteralControl
            Dim hourCombo As Telerik.Web.UI.RadComboBox
            Dim minuteLiteral As System.Web.UI.LiteralControl
            Dim minuteCombo As Telerik.Web.UI.RadComboBox
            Dim daysLiteral As System.Web.UI.LiteralControl
            Dim daysTextBox As System.Web.UI.WebControls.TextBox
            Dim endLiteral As System.Web.UI.LiteralControl
            ' AddParsedSubObject appends each child in call order, and that order is the render
            ' order; the Dim order above has no effect. Moving one build-and-add pair moves that
            ' piece of the sentence on the page.
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(introLiteral)
            scheduleCheckBox = __BuildControlEnablePasswordResetSchedule()
            parser.AddParsedSubObject(scheduleCheckBox)
            hourLiteral = __BuildControl__control674()
            parser.AddParsedSubObject(hourLiteral)
            hourCombo = __BuildControlAG_HourRadComboBox()
            parser.AddParsedSubObject(hourCombo)
            minuteLiteral = __BuildControl__control700()
            parser.AddParsedSubObject(minuteLiteral)
            minuteCombo = __BuildControlAG_MinuteRadComboBox()
            parser.AddParsedSubObject(minuteCombo)
            daysLiteral = __BuildControl__control762()
            parser.AddParsedSubObject(daysLiteral)
            daysTextBox = __BuildControlAddDaysToExpiryDate()
            parser.AddParsedSubObject(daysTextBox)
            endLiteral = __BuildControl__control763()
            parser.AddParsedSubObject(endLiteral)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 151486, 9566, False})
            Return div
        End Function

        ''' <summary>
        ''' Closes the inner div, the fieldset and the outer div that frame the reset options
        ''' content, and drops the indentation back to the tab level.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control764() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "            </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161052, 87, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the Reset Options tab as a RadPageView stored in PasswordResetOptionsTab. It
        ''' holds the script label and combo, the privileged-account label and combo, an alert image
        ''' and the Div1 schedule block, with literal text between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordResetOptionsTab() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            PasswordResetOptionsTab = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "PasswordResetOptionsTab"
            ' Absolute positioning, a white background and z-index 100 make the tab draw above
            ' other content in the same spot, and the white fill hides whatever lies beneath it.
            DirectCast(pageView, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
            Dim introLiteral As System.Web.UI.LiteralControl = __BuildControl__control665()
            ' These locals are declared in a different order from the one in which they are added.
            ' Only the AddParsedSubObject sequence below sets the layout, so the alert image
            ' renders after the accounts combo even though it is declared first.
            Dim alertIcon As System.Web.UI.WebControls.Image
            Dim alertLiteral As System.Web.UI.LiteralControl
            Dim scheduleDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim endLiteral As System.Web.UI.LiteralControl
            Dim scriptsLabel As System.Web.UI.WebControls.Label
            Dim scriptsLiteral As System.Web.UI.LiteralControl
            Dim scriptsCombo As Telerik.Web.UI.RadComboBox
            Dim accountsLabelLiteral As System.Web.UI.LiteralControl
            Dim accountsLabel As System.Web.UI.WebControls.Label
            Dim accountsLiteral As System.Web.UI.LiteralControl
            Dim accountsCombo As Telerik.Web.UI.RadComboBox
            Dim imageLiteral As System.Web.UI.LiteralControl
            ' Each build call runs just before its AddParsedSubObject, so every child is fully
            ' configured when it joins the tab. Building Div1 here also builds the whole schedule
            ' row, including the sixty-item minute list.
            Dim parser As System.Web.UI.IParserAccessor = pageView
            parser.AddParsedSubObject(introLiteral)
            scriptsLabel = __BuildControlLabel4()
            parser.AddParsedSubObject(scriptsLabel)
            scriptsLiteral = __BuildControl__control666()
            parser.AddParsedSubObject(scriptsLiteral)
            scriptsCombo = __BuildControlScripts()
            parser.AddParsedSubObject(scriptsCombo)
            accountsLabelLiteral = __BuildControl__control669()
            parser.AddParsedSubObject(accountsLabelLiteral)
            accountsLabel = __BuildControlLabel15()
            parser.AddParsedSubObject(accountsLabel)
            accountsLiteral = __BuildControl__control670()
            parser.AddParsedSubObject(accountsLiteral)
            accountsCombo = __BuildControlPrivilegedAccounts()
            parser.AddParsedSubObject(accountsCombo)
            imageLiteral = __BuildControl__control671()
            parser.AddParsedSubObject(imageLiteral)
            alertIcon = __BuildControlAlertImage()
            parser.AddParsedSubObject(alertIcon)
            alertLiteral = __BuildControl__control672()
            parser.AddParsedSubObject(alertLiteral)
            ' The schedule block is added after the alert text and before the closing literal,
            ' which puts the reset schedule at the bottom of the tab.
            scheduleDiv = __BuildControlDiv1()
            parser.AddParsedSubObject(scheduleDiv)
            endLiteral = __BuildControl__control764()
            parser.AddParsedSubObject(endLiteral)
            Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 147535, 13626, False})
            Return pageView
        End Function

        ''' <summary>
        ''' The HTML comment markers are sent unchanged to the browser. They mark where the Reset
        ''' Options tab ends and the Validation Schedule tab begins in the rendered source, and they
        ''' do not affect layout.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control765() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        <!-- End of Reset Options Tab -->  " & vbCrLf & "        " & vbCrLf & "        <!-- Beginning of Validation Schedule Tab -->" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161161, 120, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the PasswordValidationDiv wrapper, a 645 px fieldset with its legend and a padded
        ''' inner div, then the instruction text. The tags are plain text, so controls added after
        ''' this literal render inside them until a later literal closes them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control766() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "           <div id=""PasswordValidationDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" & vbCrLf & vbCrLf & "                 <fieldset style=""width: 645px;"">" & vbCrLf & "                    <legend>Heartbeat Validation Options</legend>" & vbCrLf & "                    <div style=""padding: 5px;"">" & vbCrLf & "                        Select the <strong>Password Validation Script</strong> to use for the Heartbeat verification, and what schedule you would like to use to validate the password is correct:<br /><br />" & vbCrLf & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161411, 516, True})
            Return literal
        End Function

        ''' <summary>
        ''' Whitespace only. It keeps the rendered HTML indented and adds nothing visible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control767() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161972, 30, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds an italic prompt entry with the value "0". It is the only item the markup gives
        ''' ValidationScripts, so a selected value of "0" means the prompt is still chosen and no
        ''' script has been picked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control769() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "-- Select Validation Script --"
            item.Font.Italic = True
            item.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 162320, 94, False})
            Return item
        End Function

        ''' <summary>
        ''' Adds exactly one item, the prompt, to the collection passed in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control768(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim item As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control769()
            items.Add(item)
        End Sub

        ''' <summary>
        ''' Creates the ValidationScripts selector and stores it in its field before any property is
        ''' set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationScripts() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            ValidationScripts = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "ValidationScripts"
            combo.Enabled = True
            combo.Skin = "Metro"
            Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(414.0R, System.Web.UI.WebControls.UnitType.Pixel)
            combo.Width = size
            ' AutoPostBack sends the page back as soon as the selection changes. Because
            ' CausesValidation is False, that postback skips page validators, so invalid data in
            ' unrelated fields does not block picking a script.
            combo.AutoPostBack = True
            size = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' MaxHeight limits the open list to 220 px, so longer lists scroll. NoWrap keeps each
            ' entry's text on one line within the 414 px width.
            combo.MaxHeight = size
            combo.NoWrap = True
            combo.CausesValidation = False
            ' The Contains filter narrows the list to entries whose text contains what the user
            ' types. With AllowCustomText False, typed text is never accepted as a value of its
            ' own, and MarkFirstMatch False stops the first match from being highlighted
            ' automatically.
            combo.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            combo.AllowCustomText = False
            combo.MarkFirstMatch = False
            __BuildControl__control768(combo.Items)
            Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 162002, 506, False})
            Return combo
        End Function

        ''' <summary>
        ''' Adds two line breaks between the script selector and the privileged-account checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control770() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                           " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162508, 101, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the ValidatewithPrivAccount checkbox. With AutoPostBack False, ticking it does
        ''' not post back; its state reaches the server only with the next submit, such as the
        ''' postback that ValidationScripts triggers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidatewithPrivAccount() As System.Web.UI.WebControls.CheckBox
            Dim checkBox As New System.Web.UI.WebControls.CheckBox()
            ValidatewithPrivAccount = checkBox
            checkBox.ApplyStyleSheetSkin(Me)
            checkBox.ID = "ValidatewithPrivAccount"
            checkBox.AutoPostBack = False
            ' The float keeps the checkbox at the left, so the text from the next literal flows
            ' beside it.
            DirectCast(checkBox, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
            Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 162609, 102, False})
            Return checkBox
        End Function

        ''' <summary>
        ''' This text sits next to the floated checkbox. It starts with &amp;nbsp; and no line
        ''' break, so it follows the box directly. It then opens a padded div for the daily
        ''' validation time, which stays open for the following controls until later literal text
        ''' closes it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control771() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl("&nbsp;Use the Privileged Account Credential selected on the 'Reset Options' tab to perform the authentication for this validation (only used for Linux accounts if required):" & vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Validate Password every day at:</strong>" & vbCrLf & "                            <div style=""padding-top: 3px;"">" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 162711, 390, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the "00" entry. The builders control773 through control784 each give one
        ''' zero-padded two-digit option with equal Text and Value, running from "00" to "11".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control773() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "00"
            item.Value = "00"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163336, 48, False})
            Return item
        End Function

        ''' <summary>
        ''' A worked trace of the padded values: Integer.Parse("01") gives 1 and Integer.Parse("08")
        ''' gives 8. Because every value is two characters long, plain string comparison still puts
        ''' "09" before "10".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control774() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "01"
            item.Value = "01"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163426, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control775() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "02"
            item.Value = "02"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163516, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control776() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "03"
            item.Value = "03"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163606, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control777() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "04"
            item.Value = "04"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163696, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control778() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "05"
            item.Value = "05"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163786, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control779() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "06"
            item.Value = "06"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163876, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control780() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "07"
            item.Value = "07"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 163966, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control781() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "08"
            item.Value = "08"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 164056, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control782() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "09"
            item.Value = "09"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 164146, 48, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control783() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "10"
            item.Value = "10"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 164236, 48, False})
            Return item
        End Function

        ''' <summary>
        ''' "11" is the last entry built in this file. Counting from control773 for "00" to
        ''' control784 for "11" gives twelve options, one per method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control784() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "11"
            item.Value = "11"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 164326, 48, False})
            Return item
        End Function

    End Class
End Namespace
