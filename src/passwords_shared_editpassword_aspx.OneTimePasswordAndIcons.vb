Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        ''' <summary>
        ''' Ends the caption cell of the issuer row and opens the input cell that OTPIssuer is
        ''' placed into next.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control580() As LiteralControl
            ' This cell is 410px wide, matching the OTPIssuer textbox width. Changing one without
            ' the other misaligns the column.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""width: 410px;"">" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133067, 113, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the issuer text box for the first row of the one-time-code table, placed between
        ''' __BuildControl__control580 and __BuildControl__control581.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlOTPIssuer() As TextBox
            Dim ctrl As TextBox = New TextBox()
            ' The page field is bound to this instance as soon as it exists. Code-behind reads and
            ' writes OTPIssuer through that field.
            OTPIssuer = ctrl
            ' The skin is applied first, so the properties set after it override any skin values.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "OTPIssuer"
            ctrl.Width = New Unit(410.0R, UnitType.Pixel)
            ' floatLeft is only a class name. Any floating comes from the style sheet rule that
            ' defines it, since no float is set inline here.
            ctrl.CssClass = "floatLeft"
            ' This and the explicit attribute below both keep browsers from offering stored
            ' entries for the field.
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            ' Browsers never submit a disabled input. A value put into this box by client script
            ' does not come back to the server on postback.
            ctrl.Enabled = False
            ' Keeps the text readable while the box is disabled.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "opacity: 0.70; color: black;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133180, 192, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the issuer cell and opens the third cell of the row, which holds the manual-entry
        ''' and QR buttons.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control581() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("                            " & vbCrLf & "                        </td>" & vbCrLf & "                        <td>" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133372, 119, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' First of the two icon buttons in the issuer row. An ImageButton renders as an image
        ''' input, so a click submits the form unless the client script stops it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlOTPManualButton() As ImageButton
            Dim ctrl As ImageButton = New ImageButton()
            OTPManualButton = ctrl
            ' The skin goes on first, then the image, tooltip, tab index and client script, so
            ' none of those values are replaced by a skin.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "OTPManualButton"
            ctrl.ImageUrl = "~/images/black-note-16.png"
            ' ToolTip renders as the title attribute and shows as hover text over the icon.
            ctrl.ToolTip = "Click to specify OTP Details manually"
            ' Both icon buttons share tab index 101, so browsers tab between them in document
            ' order.
            ctrl.TabIndex = CShort(101)
            ' Lets the click go through even while other fields on the page fail validation.
            ctrl.CausesValidation = False
            ' The client function runs before the browser submits the form for this image button,
            ' unless the function cancels the click.
            ctrl.OnClientClick = "OpenManualOTPWindow();"
            ' Inline margins. ScanQRImageButton1 uses the same values so the two icons sit evenly
            ' in the cell.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; margin-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133491, 263, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Only whitespace between the two buttons in the same cell. Between the two inline inputs
        ''' it renders as a single small gap.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control582() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133754, 30, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Second icon button. Only its image, tooltip and client function differ from
        ''' OTPManualButton; tab index, validation and margins are identical.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlScanQRImageButton1() As ImageButton
            Dim ctrl As ImageButton = New ImageButton()
            ScanQRImageButton1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ScanQRImageButton1"
            ctrl.ImageUrl = "~/images/black-qrcode-16.png"
            ctrl.ToolTip = "Click to upload/scan QR Code"
            ctrl.TabIndex = CShort(101)
            ctrl.CausesValidation = False
            ' The client function is referenced by name only, so it has to be defined in script on
            ' the page by the time the icon is clicked.
            ctrl.OnClientClick = "OpenQRScanWindow();"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; margin-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133784, 256, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Puts a non-breaking space after the buttons, closes their cell and the issuer row, then
        ''' opens the 140px, 30px-high caption cell of the code row, where Label21 goes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control583() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""width: 140px; height: 30px;"">" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134040, 186, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Built only by Label21's builder and attached there as that label's single child.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control584() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("One Time Password")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134279, 17, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' A Label takes a lone literal child as its Text. The "One Time Password" literal added
        ''' below therefore replaces "Issuer" as the rendered text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel21() As Label
            Dim ctrl As Label = New Label()
            Label21 = ctrl
            ' The skin is applied before Text is set and before the literal child is attached, so
            ' a skin cannot set the label's final caption.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label21"
            ctrl.Text = "Issuer"
            Dim literal As LiteralControl = __BuildControl__control584()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134226, 82, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the caption cell and opens the 410px input cell for OTPPassword. With the issuer
        ''' cell above at the same width, the two text boxes line up.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control585() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                              </td>" & vbCrLf & "                        <td style=""width: 410px;"">" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134308, 119, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Unlike OTPIssuer, this box stays enabled, so whatever it holds is posted back.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlOTPPassword() As TextBox
            Dim ctrl As TextBox = New TextBox()
            OTPPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "OTPPassword"
            ctrl.Width = New Unit(410.0R, UnitType.Pixel)
            ctrl.CssClass = "floatLeft"
            ' Same two-way autocomplete suppression as OTPIssuer: the property plus the explicit
            ' attribute.
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134427, 141, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the code cell and opens a third cell that holds a one-row nested table. Its
        ''' single top-aligned cell receives the copy div built next.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control586() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td>" & vbCrLf & "                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""vertical-align: top;"">" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134568, 292, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' A plain div with no server ID, so it is found by its copyotp class. clipvalue is empty
        ''' when the page is built, so a copy yields nothing until that attribute holds a code.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control587() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            ' Set through IAttributeAccessor, so class, title and clipvalue render exactly as
            ' given. Browsers ignore clipvalue; it matters only to script that reads it.
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "copyotp")
            CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
            CType(ctrl, IAttributeAccessor).SetAttribute("clipvalue", "")
            ' This background path is root-relative rather than ~/. Unlike ImageUrl values given with
            ' ~/, it is not adjusted when the site runs under a virtual directory.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 5px; margin-top: 3px; float: left; width:13px; height:13px; cursor: pointer;background-image: url(/images/clipboard.png);")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134860, 224, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' progressBar and TimeRemainingLabel are plain markup, not server controls. Their id and
        ''' class render exactly as written, so only client script can reach them. The 412px bar is
        ''' slightly wider than the 410px textboxes above it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control588() As LiteralControl
            ' The first closing tags end the nested table, its cell and the code row. The next row
            ' leaves its 140px first cell empty so the progress bar lines up under the text boxes.
            ' Then the outer table and a fieldset opened earlier in the markup are closed.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""width: 140px; height: 30px; vertical-align: top;""></td>" & vbCrLf & "                        <td style=""height: 30px; vertical-align: top;"">" & vbCrLf & "                            <div id=""progressBar"" style=""width: 412px;""></div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""height: 30px; vertical-align: top;"">" & vbCrLf & "                            <span class=""TimeRemainingLabel"" style=""padding-left: 5px;""></span>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </fieldset>" & vbCrLf & "                <br />" & vbCrLf & "                " & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135084, 819, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the one-time-code block. Children render in the order they are added here, and
        ''' the literal pieces carry the opening and closing td, tr and table tags. Moving or
        ''' dropping one call leaves the table markup unbalanced.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlOneTimePasswordDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            ' The page field is assigned before any child is built, so code-behind can reach this
            ' div through OneTimePasswordDiv.
            OneTimePasswordDiv = ctrl
            ' No style is set on this div; its layout comes entirely from the child markup.
            ctrl.ID = "OneTimePasswordDiv"
            Dim firstLiteral As LiteralControl = __BuildControl__control575()
            Dim parser As IParserAccessor = ctrl
            ' Each builder runs just before its result is attached, so controls are both
            ' constructed and added in the listed order.
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlImage6())
            parser.AddParsedSubObject(__BuildControl__control576())
            parser.AddParsedSubObject(__BuildControlLabel22())
            parser.AddParsedSubObject(__BuildControl__control578())
            parser.AddParsedSubObject(__BuildControlLabel19())
            parser.AddParsedSubObject(__BuildControl__control580())
            ' OTPIssuer sits between the two literals that open and close its cell, and the two
            ' icon buttons follow in the next cell.
            parser.AddParsedSubObject(__BuildControlOTPIssuer())
            parser.AddParsedSubObject(__BuildControl__control581())
            parser.AddParsedSubObject(__BuildControlOTPManualButton())
            parser.AddParsedSubObject(__BuildControl__control582())
            parser.AddParsedSubObject(__BuildControlScanQRImageButton1())
            parser.AddParsedSubObject(__BuildControl__control583())
            ' Label21 and OTPPassword form the code row, followed by the copy div and the closing
            ' markup with the progress bar.
            parser.AddParsedSubObject(__BuildControlLabel21())
            parser.AddParsedSubObject(__BuildControl__control585())
            parser.AddParsedSubObject(__BuildControlOTPPassword())
            parser.AddParsedSubObject(__BuildControl__control586())
            parser.AddParsedSubObject(__BuildControl__control587())
            parser.AddParsedSubObject(__BuildControl__control588())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 132415, 3494, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Blank lines and indentation only, with nothing that renders visibly.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control589() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135909, 18, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control590() As LiteralControl
            ' Opens a floated div that the literal from __BuildControl__control598 closes. Both
            ' must stay inside PasswordIconsDiv, in this order.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136010, 66, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' First icon in PasswordIconsDiv. Its caption is ResetTasksLabel, whose text is not set in
        ''' this file.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As Image = New Image()
            Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/black-upgrade-16.png"
            ' AbsMiddle centers the image on the text line, and the negative top margin below
            ' moves it up a further 5px.
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ' Image has no CausesValidation property, so this is rendered as a plain attribute on
            ' the img tag.
            CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136076, 155, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace between Image1 and ResetTasksLabel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control591() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136231, 22, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' No Text is set here. The label renders an empty span unless text is assigned later in
        ''' the page lifecycle.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlResetTasksLabel() As Label
            Dim ctrl As Label = New Label()
            ResetTasksLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ResetTasksLabel"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136253, 59, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Blank line and indentation between ResetTasksLabel and the first status icon, rendering
        ''' as one space.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control592() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136312, 24, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' All three status icons start with enabled.png. The 20px left padding separates each icon
        ''' from the label before it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAddViaDiscoveryImage() As Image
            Dim ctrl As Image = New Image()
            AddViaDiscoveryImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AddViaDiscoveryImage"
            ' enabled.png is only the starting image. Showing any other state requires code that
            ' sets ImageUrl after the page is built.
            ctrl.ImageUrl = "~/images/enabled.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ' Same plain CausesValidation attribute as Image1; it has no effect on page
            ' validation.
            CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 20px; margin-top: -5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136336, 180, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control593() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136516, 22, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for AddViaDiscoveryImage, which directly precedes it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel9() As Label
            Dim ctrl As Label = New Label()
            Label9 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label9"
            ctrl.Text = "Added via Discovery"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136538, 77, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control594() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136615, 24, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Second status icon, built like AddViaDiscoveryImage, with Label13 as its caption.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlComplianceMandatoryImage() As Image
            Dim ctrl As Image = New Image()
            ComplianceMandatoryImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ComplianceMandatoryImage"
            ctrl.ImageUrl = "~/images/enabled.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 20px; margin-top: -5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136639, 184, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control595() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136823, 22, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for ComplianceMandatoryImage.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel13() As Label
            Dim ctrl As Label = New Label()
            Label13 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label13"
            ctrl.Text = "Compliance Mandatory"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136845, 79, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control596() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136924, 24, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Third status icon. Label3 is its caption and the last control before the floated div
        ''' closes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPreventBadPasswordUseImage() As Image
            Dim ctrl As Image = New Image()
            PreventBadPasswordUseImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PreventBadPasswordUseImage"
            ctrl.ImageUrl = "~/images/enabled.png"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 20px; margin-top: -5px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136948, 186, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control597() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 137134, 22, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for PreventBadPasswordUseImage.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Label
            Dim ctrl As Label = New Label()
            Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ctrl.Text = "Prevent Bad Password"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 137156, 78, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Last child of PasswordIconsDiv. It ends the floated inner div, so every icon and label
        ''' must be attached before it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control598() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                </div>         " & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 137234, 47, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Floats beside the preceding content. position relative makes it the containing block for
        ''' any absolutely positioned content inside it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordIconsDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            PasswordIconsDiv = ctrl
            ctrl.ID = "PasswordIconsDiv"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; position: relative;")
            ' Children alternate icon, whitespace and caption. Image1 pairs with ResetTasksLabel,
            ' then three status icons each with its label, all inside the floated div opened by
            ' this first literal.
            Dim firstLiteral As LiteralControl = __BuildControl__control590()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlImage1())
            parser.AddParsedSubObject(__BuildControl__control591())
            parser.AddParsedSubObject(__BuildControlResetTasksLabel())
            parser.AddParsedSubObject(__BuildControl__control592())
            parser.AddParsedSubObject(__BuildControlAddViaDiscoveryImage())
            parser.AddParsedSubObject(__BuildControl__control593())
            parser.AddParsedSubObject(__BuildControlLabel9())
            parser.AddParsedSubObject(__BuildControl__control594())
            parser.AddParsedSubObject(__BuildControlComplianceMandatoryImage())
            parser.AddParsedSubObject(__BuildControl__control595())
            parser.AddParsedSubObject(__BuildControlLabel13())
            parser.AddParsedSubObject(__BuildControl__control596())
            parser.AddParsedSubObject(__BuildControlPreventBadPasswordUseImage())
            parser.AddParsedSubObject(__BuildControl__control597())
            parser.AddParsedSubObject(__BuildControlLabel3())
            parser.AddParsedSubObject(__BuildControl__control598())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135927, 1360, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control599() As LiteralControl
            ' Closes an enclosing div, so it has to be added after PasswordIconsDiv.
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            </div>" & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 137287, 38, True})
            Return ctrl
        End Function
    End Class
End Namespace
