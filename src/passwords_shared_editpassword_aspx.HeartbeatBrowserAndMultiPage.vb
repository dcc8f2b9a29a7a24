Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlVal_MinuteRadComboBox() As Telerik.Web.UI.RadComboBox
    ' Creates the minute picker that ends the validation schedule block. The page field is
    ' assigned before any property is set, so code-behind holds this same instance once building
    ' finishes.
    Dim __ctrl As Telerik.Web.UI.RadComboBox
    __ctrl = New Telerik.Web.UI.RadComboBox
    Val_MinuteRadComboBox = __ctrl
    ' The skin is applied before the Metro skin name, widths and drop-down class are set, so those
    ' explicit values win over anything the style sheet theme supplies for a RadComboBox.
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "Val_MinuteRadComboBox"
    __ctrl.Skin = "Metro"
    ' The closed box is 45px wide but its open list is 280px. The list therefore extends well past
    ' the box, and the multipleRowsColumns class is the hook for styling that wider list.
    __ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
    __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
    __ctrl.DropDownCssClass = "multipleRowsColumns"
    ' The Items collection is handed to __BuildControl__control798 only after ID, skin and sizes
    ' are set. Any items that method adds belong to this box's list.
    Me.__BuildControl__control798(__ctrl.Items)
    
    ' Trace data is recorded last, after the control is configured and filled, just before it goes
    ' back to ValidationScriptDiv.
    __PageInspector_SetTraceData(__ctrl, Nothing, 165648, 6201, False)
    Return __ctrl
End Function
''' <summary>
''' Literal that comes right after the minute box. The non-breaking space and the word Minute act as
''' its caption, and the closing div ends a block opened earlier in the markup.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control859() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                &nbsp;Minute" & vbCrLf & "                            </div>" & vbCrLf & "                        ")
    
    ' Literal builders pass True as the last trace argument and control builders pass False. A new
    ' builder should follow the same pairing.
    __PageInspector_SetTraceData(__ctrl, Nothing, 171849, 108, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlValidationScriptDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
    ' Builds the validation schedule block in this order: a script picker, a checkbox, an hour
    ' picker and a minute picker, each separated by literal markup that carries captions and
    ' layout tags. The div renders its children in the order they are attached, so the minute
    ' caption literal has to follow the minute box directly.
    Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
    __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    ' The page field is bound before any child is built. Code-behind reaches the div through
    ' ValidationScriptDiv even while its children are still being attached.
    ValidationScriptDiv = __ctrl
    ' Only the ID is set on this div. It gets no skin call and no style of its own, so its look
    ' comes from the markup around it.
    __ctrl.ID = "ValidationScriptDiv"
    ' AddParsedSubObject, reached through IParserAccessor, appends each child to the div's
    ' Controls in call order, and that order is the render order.
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    ' __ctrl1, __ctrl2, __ctrl14 and the rest are only local names. The gaps in their numbering
    ' have no effect, because only the sequence of AddParsedSubObject calls decides child order.
    Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control767()
    __parser.AddParsedSubObject(__ctrl1)
    
    Dim __ctrl2 As Telerik.Web.UI.RadComboBox = Me.__BuildControlValidationScripts()
    __parser.AddParsedSubObject(__ctrl2)
    
    Dim __ctrl14 As System.Web.UI.LiteralControl = Me.__BuildControl__control770()
    __parser.AddParsedSubObject(__ctrl14)
    
    Dim __ctrl15 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlValidatewithPrivAccount()
    __parser.AddParsedSubObject(__ctrl15)
    
    Dim __ctrl16 As System.Web.UI.LiteralControl = Me.__BuildControl__control771()
    __parser.AddParsedSubObject(__ctrl16)
    
    ' The hour picker is followed by the literal from __BuildControl__control797 and then the
    ' minute picker, giving hour, separator and minute on screen.
    Dim __ctrl18 As Telerik.Web.UI.RadComboBox = Me.__BuildControlVal_HourRadComboBox()
    __parser.AddParsedSubObject(__ctrl18)
    
    Dim __ctrl64 As System.Web.UI.LiteralControl = Me.__BuildControl__control797()
    __parser.AddParsedSubObject(__ctrl64)
    
    Dim __ctrl65 As Telerik.Web.UI.RadComboBox = Me.__BuildControlVal_MinuteRadComboBox()
    __parser.AddParsedSubObject(__ctrl65)
    
    ' This is the last child because its closing div has to come after both pickers. Adding a
    ' control after it would place that control outside the div the literal closes.
    Dim __ctrl66 As System.Web.UI.LiteralControl = Me.__BuildControl__control859()
    __parser.AddParsedSubObject(__ctrl66)
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 161927, 10036, False)
    Return __ctrl
End Function
''' <summary>
''' Closes three levels in one literal: a div, a fieldset and an outer div, all opened earlier in
''' the markup. It must remain the last child of PasswordValidationTab.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control860() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                   </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "            </div>" & vbCrLf & "        ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 171963, 86, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlPasswordValidationTab() As Telerik.Web.UI.RadPageView
    ' Builds the validation schedule page view: opening markup, then ValidationScriptDiv, then the
    ' closing literal. It is the sixth RadPageView added to RadMultiPage1, so its index there is
    ' 5.
    Dim __ctrl As Telerik.Web.UI.RadPageView
    __ctrl = New Telerik.Web.UI.RadPageView
    PasswordValidationTab = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "PasswordValidationTab"
    ' Absolute positioning takes the view out of normal flow, so the multi-page does not grow to
    ' fit it. The white background and z-index 100 let it cover whatever is drawn beneath it.
    ' BrowserPage carries the same style string.
    __ctrl.Attributes("style") = "position: absolute; background-color: White; z-index: 100;"
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    Dim __ctrl2 As System.Web.UI.LiteralControl = Me.__BuildControl__control766()
    __parser.AddParsedSubObject(__ctrl2)
    
    Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlValidationScriptDiv()
    __parser.AddParsedSubObject(__ctrl3)
    
    Dim __ctrl67 As System.Web.UI.LiteralControl = Me.__BuildControl__control860()
    __parser.AddParsedSubObject(__ctrl67)
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 161281, 10790, False)
    Return __ctrl
End Function
''' <summary>
''' Sits between the validation and browser page views inside RadMultiPage1. It holds only HTML
''' comments and line breaks, so nothing in it renders visibly.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control861() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        <!-- End of Validation Schedule Tab -->  " & vbCrLf & vbCrLf & "        <!-- Beginning of Browser Form Fields Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & vbCrLf & "        ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 172071, 256, True)
    Return __ctrl
End Function
''' <summary>
''' Opens BrowserOuterDiv, writes the explanatory paragraph, and opens the two-column table with its
''' first row and caption cell. The matching closing tags come from later literals in BrowserPage,
''' ending with __BuildControl__control866.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control862() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "            <div id=""BrowserOuterDiv"" style=""padding: 10px; float: left;"">" & vbCrLf & "                The Browser Extension for Passwordstate stores the 'names' of the HTML Login elements for a web site. If <br />you need to manually change these for any reason, you can do so by modifying the values below." & vbCrLf & "                <br /><br />" & vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 150px; height: 28px;"">" & vbCrLf & "                        <div style=""float: left;"">")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 172447, 537, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlLabel6() As System.Web.UI.WebControls.Label
    ' Caption for WebUser_ID, placed inside the 150px first cell of the first table row.
    Dim __ctrl As System.Web.UI.WebControls.Label
    __ctrl = New System.Web.UI.WebControls.Label
    Label6 = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "Label6"
    __ctrl.Text = "UserName Field ID:"
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 172984, 76, False)
    Return __ctrl
End Function
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control863() As System.Web.UI.LiteralControl
    ' Ends the caption cell and opens the input cell, with a 275px floated div that WebUser_ID is
    ' placed into next.
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173060, 125, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlWebUser_ID() As System.Web.UI.WebControls.TextBox
    ' Text box for the stored user-name field ID. Code-behind reads and writes it through the
    ' WebUser_ID field set here.
    Dim __ctrl As System.Web.UI.WebControls.TextBox
    __ctrl = New System.Web.UI.WebControls.TextBox
    WebUser_ID = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "WebUser_ID"
    __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
    ' MaxLength 200 renders as a maxlength attribute on the input, which limits how much can be
    ' typed in the browser.
    __ctrl.MaxLength = 200
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173185, 88, False)
    Return __ctrl
End Function
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control864() As System.Web.UI.LiteralControl
    ' Closes the first row and opens the second. Its caption cell repeats the 150px width and 28px
    ' height of the first row so the two captions line up.
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 150px; height: 28px;"">" & vbCrLf & "                        <div style=""float: left;"">")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173273, 200, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlLabel8() As System.Web.UI.WebControls.Label
    ' Caption for WebPassword_ID in the second row.
    Dim __ctrl As System.Web.UI.WebControls.Label
    __ctrl = New System.Web.UI.WebControls.Label
    Label8 = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "Label8"
    __ctrl.Text = "Password Field ID:"
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173473, 76, False)
    Return __ctrl
End Function
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control865() As System.Web.UI.LiteralControl
    ' Same text as __BuildControl__control863. Here it opens the input cell for WebPassword_ID.
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173549, 125, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlWebPassword_ID() As System.Web.UI.WebControls.TextBox
    ' Configured exactly like WebUser_ID: 410px wide with a 200-character maxlength. TextMode is
    ' left at its default, so the value shows as plain single-line text.
    Dim __ctrl As System.Web.UI.WebControls.TextBox
    __ctrl = New System.Web.UI.WebControls.TextBox
    WebPassword_ID = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "WebPassword_ID"
    __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)
    __ctrl.MaxLength = 200
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173674, 92, False)
    Return __ctrl
End Function
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control866() As System.Web.UI.LiteralControl
    ' Closes the second row, the table and BrowserOuterDiv, balancing the tags opened by
    ' __BuildControl__control862.
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            </div>" & vbCrLf & "        ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173766, 116, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlBrowserPage() As Telerik.Web.UI.RadPageView
    ' Builds the last page view of RadMultiPage1, at index 6: an intro paragraph and a two-row
    ' table pairing Label6 with WebUser_ID and Label8 with WebPassword_ID. The literals hold the
    ' table tags, so each label and text box must keep its place between them.
    Dim __ctrl As Telerik.Web.UI.RadPageView
    __ctrl = New Telerik.Web.UI.RadPageView
    BrowserPage = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "BrowserPage"
    ' Same absolute, white, z-index 100 style as PasswordValidationTab, so the two views stack the
    ' same way.
    __ctrl.Attributes("style") = "position: absolute; background-color: White; z-index: 100;"
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    Dim __ctrl2 As System.Web.UI.LiteralControl = Me.__BuildControl__control862()
    __parser.AddParsedSubObject(__ctrl2)
    
    Dim __ctrl3 As System.Web.UI.WebControls.Label = Me.__BuildControlLabel6()
    __parser.AddParsedSubObject(__ctrl3)
    
    Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control863()
    __parser.AddParsedSubObject(__ctrl9)
    
    Dim __ctrl10 As System.Web.UI.WebControls.TextBox = Me.__BuildControlWebUser_ID()
    __parser.AddParsedSubObject(__ctrl10)
    
    Dim __ctrl19 As System.Web.UI.LiteralControl = Me.__BuildControl__control864()
    __parser.AddParsedSubObject(__ctrl19)
    
    Dim __ctrl20 As System.Web.UI.WebControls.Label = Me.__BuildControlLabel8()
    __parser.AddParsedSubObject(__ctrl20)
    
    Dim __ctrl26 As System.Web.UI.LiteralControl = Me.__BuildControl__control865()
    __parser.AddParsedSubObject(__ctrl26)
    
    Dim __ctrl27 As System.Web.UI.WebControls.TextBox = Me.__BuildControlWebPassword_ID()
    __parser.AddParsedSubObject(__ctrl27)
    
    Dim __ctrl32 As System.Web.UI.LiteralControl = Me.__BuildControl__control866()
    __parser.AddParsedSubObject(__ctrl32)
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 172327, 1577, False)
    Return __ctrl
End Function
''' <summary>
''' Trailing literal inside RadMultiPage1 after BrowserPage. It holds only an HTML comment and line
''' breaks.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control867() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Browser Form Fields Tab -->  " & vbCrLf & vbCrLf & "        ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173904, 65, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
    ' Builds the container for the seven page views, with literal markup between them. A view's
    ' position in the sequence below is its index, so inserting or moving a view shifts the index
    ' of every view after it.
    Dim __ctrl As Telerik.Web.UI.RadMultiPage
    __ctrl = New Telerik.Web.UI.RadMultiPage
    RadMultiPage1 = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "RadMultiPage1"
    ' Index 0 is PasswordDetailsPage, the first RadPageView added below, so that view is the one
    ' selected on first render.
    __ctrl.SelectedIndex = 0
    ' The fixed 714px width, the multiPage class and float: left apply to the container as a
    ' whole. Each page view sets its own style separately.
    __ctrl.Width = New System.Web.UI.WebControls.Unit(714, System.Web.UI.WebControls.UnitType.Pixel)
    __ctrl.CssClass = "multiPage"
    __ctrl.Attributes("style") = "float: left;"
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    Dim __ctrl4 As System.Web.UI.LiteralControl = Me.__BuildControl__control213()
    __parser.AddParsedSubObject(__ctrl4)
    
    Dim __ctrl22 As Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordDetailsPage()
    __parser.AddParsedSubObject(__ctrl22)
    
    Dim __ctrl24 As System.Web.UI.LiteralControl = Me.__BuildControl__control601()
    __parser.AddParsedSubObject(__ctrl24)
    
    Dim __ctrl37 As Telerik.Web.UI.RadPageView = Me.__BuildControlNotesPage()
    __parser.AddParsedSubObject(__ctrl37)
    
    Dim __ctrl39 As System.Web.UI.LiteralControl = Me.__BuildControl__control610()
    __parser.AddParsedSubObject(__ctrl39)
    
    Dim __ctrl41 As Telerik.Web.UI.RadPageView = Me.__BuildControlSecurityPage()
    __parser.AddParsedSubObject(__ctrl41)
    
    Dim __ctrl46 As System.Web.UI.LiteralControl = Me.__BuildControl__control658()
    __parser.AddParsedSubObject(__ctrl46)
    
    Dim __ctrl51 As Telerik.Web.UI.RadPageView = Me.__BuildControlADActionsTab()
    __parser.AddParsedSubObject(__ctrl51)
    
    Dim __ctrl56 As System.Web.UI.LiteralControl = Me.__BuildControl__control664()
    __parser.AddParsedSubObject(__ctrl56)
    
    Dim __ctrl57 As Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordResetOptionsTab()
    __parser.AddParsedSubObject(__ctrl57)
    
    Dim __ctrl60 As System.Web.UI.LiteralControl = Me.__BuildControl__control765()
    __parser.AddParsedSubObject(__ctrl60)
    
    Dim __ctrl61 As Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordValidationTab()
    __parser.AddParsedSubObject(__ctrl61)
    
    Dim __ctrl68 As System.Web.UI.LiteralControl = Me.__BuildControl__control861()
    __parser.AddParsedSubObject(__ctrl68)
    
    Dim __ctrl69 As Telerik.Web.UI.RadPageView = Me.__BuildControlBrowserPage()
    __parser.AddParsedSubObject(__ctrl69)
    
    Dim __ctrl70 As System.Web.UI.LiteralControl = Me.__BuildControl__control867()
    __parser.AddParsedSubObject(__ctrl70)
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 65717, 108275, False)
    Return __ctrl
End Function
''' <summary>
''' A space and line breaks after RadMultiPage1, the last child of wrapper.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control868() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "        ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 173992, 13, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlwrapper() As System.Web.UI.HtmlControls.HtmlGenericControl
    ' Full-width, left-aligned div holding the tab strip and then RadMultiPage1. The tab strip is
    ' built and attached first, so it comes before the page views in the HTML.
    Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
    __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    wrapper = __ctrl
    __ctrl.ID = "wrapper"
    __ctrl.Attributes("style") = "width: 100%; text-align: left;"
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    Dim __ctrl2 As System.Web.UI.LiteralControl = Me.__BuildControl__control203()
    __parser.AddParsedSubObject(__ctrl2)
    
    Dim __ctrl3 As Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
    __parser.AddParsedSubObject(__ctrl3)
    
    Dim __ctrl17 As System.Web.UI.LiteralControl = Me.__BuildControl__control212()
    __parser.AddParsedSubObject(__ctrl17)
    
    Dim __ctrl21 As Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
    __parser.AddParsedSubObject(__ctrl21)
    
    Dim __ctrl71 As System.Web.UI.LiteralControl = Me.__BuildControl__control868()
    __parser.AddParsedSubObject(__ctrl71)
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 64634, 109377, False)
    Return __ctrl
End Function
''' <summary>
''' Line break and indentation that close out RadAjaxPanel1 after wrapper.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control869() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "       ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174011, 9, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
    ' Inner AJAX panel nested inside MainPanel. It wraps wrapper and everything in it, and gets no
    ' width or CSS class here beyond what the skin supplies.
    Dim __ctrl As Telerik.Web.UI.RadAjaxPanel
    __ctrl = New Telerik.Web.UI.RadAjaxPanel
    RadAjaxPanel1 = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "RadAjaxPanel1"
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    Dim __ctrl2 As System.Web.UI.LiteralControl = Me.__BuildControl__control202()
    __parser.AddParsedSubObject(__ctrl2)
    
    Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlwrapper()
    __parser.AddParsedSubObject(__ctrl3)
    
    Dim __ctrl72 As System.Web.UI.LiteralControl = Me.__BuildControl__control869()
    __parser.AddParsedSubObject(__ctrl72)
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 64568, 109475, False)
    Return __ctrl
End Function
''' <summary>
''' Closes two div levels after RadAjaxPanel1. They were opened earlier in the markup, and this
''' literal has to stay last in MainPanel to keep its HTML balanced.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control870() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "     ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174043, 42, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
    ' Top of the nesting shown here. MainPanel holds Image2, TitleLabel, RadCodeBlock2 and
    ' RadAjaxPanel1, which holds wrapper, which holds the tab strip and RadMultiPage1. Each
    ' builder calls its children's builders, so one call to this method constructs the whole
    ' subtree in a single pass.
    Dim __ctrl As Telerik.Web.UI.RadAjaxPanel
    __ctrl = New Telerik.Web.UI.RadAjaxPanel
    MainPanel = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "MainPanel"
    ' This is a percentage unit: 100 means the full width of the containing element, not 100
    ' pixels.
    __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
    __ctrl.CssClass = "mainPanel"
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    Dim __ctrl2 As System.Web.UI.LiteralControl = Me.__BuildControl__control198()
    __parser.AddParsedSubObject(__ctrl2)
    
    Dim __ctrl3 As System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
    __parser.AddParsedSubObject(__ctrl3)
    
    Dim __ctrl10 As System.Web.UI.LiteralControl = Me.__BuildControl__control199()
    __parser.AddParsedSubObject(__ctrl10)
    
    Dim __ctrl13 As System.Web.UI.WebControls.Label = Me.__BuildControlTitleLabel()
    __parser.AddParsedSubObject(__ctrl13)
    
    Dim __ctrl14 As System.Web.UI.LiteralControl = Me.__BuildControl__control200()
    __parser.AddParsedSubObject(__ctrl14)
    
    Dim __ctrl15 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2()
    __parser.AddParsedSubObject(__ctrl15)
    
    Dim __ctrl16 As System.Web.UI.LiteralControl = Me.__BuildControl__control201()
    __parser.AddParsedSubObject(__ctrl16)
    
    Dim __ctrl17 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel1()
    __parser.AddParsedSubObject(__ctrl17)
    
    Dim __ctrl73 As System.Web.UI.LiteralControl = Me.__BuildControl__control870()
    __parser.AddParsedSubObject(__ctrl73)
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 63591, 110517, False)
    Return __ctrl
End Function
''' <summary>
''' Closes a div and opens the popupFooter div, so the controls built after this literal land inside
''' the footer.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control871() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "          " & vbCrLf & "         <div id=""popupFooter"" class=""popupFooter"">       " & vbCrLf & "            ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174108, 98, True)
    Return __ctrl
End Function
''' <summary>
''' Line break and indentation that open ResetNotification's content.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control872() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174306, 18, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlImage3() As System.Web.UI.WebControls.Image
    ' Info icon shown before the reset notice text. The ~/ path is resolved against the
    ' application root at render, and AbsBottom aligns the image's bottom with the text line.
    Dim __ctrl As System.Web.UI.WebControls.Image
    __ctrl = New System.Web.UI.WebControls.Image
    Image3 = __ctrl
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "Image3"
    __ctrl.ImageUrl = "~/images/red-info-16.png"
    __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174324, 99, False)
    Return __ctrl
End Function
''' <summary>
''' The notice text itself. It is plain literal markup, so changing the wording means editing this
''' string.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control873() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                &nbsp;Password Reset tasks will be queued if Password updated." & vbCrLf & "            ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174423, 94, True)
    Return __ctrl
End Function
    
    'Generated Method to build the control and all its child controls
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControlResetNotification() As System.Web.UI.HtmlControls.HtmlGenericControl
    ' Holds the icon and the notice about queued reset tasks, floated left with 20px of left
    ' padding.
    Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
    __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    ResetNotification = __ctrl
    __ctrl.ID = "ResetNotification"
    ' With Visible False, neither the div nor its children are rendered, so client script has
    ' nothing to reveal. The notice appears only when server code sets Visible to True while
    ' handling a request.
    __ctrl.Visible = False
    __ctrl.Attributes("style") = "padding-left: 20px; float: left;"
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    Dim __ctrl4 As System.Web.UI.LiteralControl = Me.__BuildControl__control872()
    __parser.AddParsedSubObject(__ctrl4)
    
    Dim __ctrl5 As System.Web.UI.WebControls.Image = Me.__BuildControlImage3()
    __parser.AddParsedSubObject(__ctrl5)
    
    Dim __ctrl13 As System.Web.UI.LiteralControl = Me.__BuildControl__control873()
    __parser.AddParsedSubObject(__ctrl13)
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174206, 317, False)
    Return __ctrl
End Function
''' <summary>
''' Line break and indentation only. It affects layout only as whitespace between inline elements.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control874() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "             ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174523, 15, True)
    Return __ctrl
End Function
''' <summary>
''' Line break and indentation only, like __BuildControl__control874.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode>
Private Function __BuildControl__control875() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl
    __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                ")
    
    __PageInspector_SetTraceData(__ctrl, Nothing, 174639, 18, True)
    Return __ctrl
End Function
End Class
End Namespace
