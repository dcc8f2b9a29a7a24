Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        ''' <summary>
        ''' Builds the 30px-high row that holds the managed-account label, the two check boxes and a
        ''' help image. The new div goes into PasswordResetDiv before anything else, so page code
        ''' that reaches that field gets the same instance being filled here. Children are added
        ''' through IParserAccessor.AddParsedSubObject, and the call order below is the render
        ''' order: literal, label, literal, reset box, literal, heartbeat box, literal, help image,
        ''' literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordResetDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.PasswordResetDiv = ctrl
            ctrl.ID = "PasswordResetDiv"
            ' The style is set as a raw attribute through IAttributeAccessor, so it is written as
            ' given into the rendered div tag. The other row divs in this class use the same fixed
            ' 30px height.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim openingLiteral As LiteralControl = Me.__BuildControl__control221()
            Dim managedAccountLabel As Label
            Dim literalAfterLabel As LiteralControl
            Dim resetCheckBox As CheckBox
            Dim literalAfterReset As LiteralControl
            Dim heartbeatCheckBox As CheckBox
            Dim literalAfterHeartbeat As LiteralControl
            Dim helpImage As Image
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = ctrl
            ' Each builder returns a new control and AddParsedSubObject adds it to the div's
            ' Controls in sequence, so swapping two of these pairs swaps their places in the HTML.
            parser.AddParsedSubObject(openingLiteral)
            managedAccountLabel = Me.__BuildControlLabel5()
            parser.AddParsedSubObject(managedAccountLabel)
            literalAfterLabel = Me.__BuildControl__control222()
            parser.AddParsedSubObject(literalAfterLabel)
            resetCheckBox = Me.__BuildControlPasswordResetEnabled()
            parser.AddParsedSubObject(resetCheckBox)
            literalAfterReset = Me.__BuildControl__control223()
            parser.AddParsedSubObject(literalAfterReset)
            heartbeatCheckBox = Me.__BuildControlHeartbeatEnabled()
            parser.AddParsedSubObject(heartbeatCheckBox)
            literalAfterHeartbeat = Me.__BuildControl__control224()
            parser.AddParsedSubObject(literalAfterHeartbeat)
            helpImage = Me.__BuildControlPasswordResetHelp()
            parser.AddParsedSubObject(helpImage)
            closingLiteral = Me.__BuildControl__control225()
            parser.AddParsedSubObject(closingLiteral)
            ' This runs only after every child is attached, so the div passed along is the
            ' finished row.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67129, 560, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Returns a new whitespace-only literal on every call. A control can have only one parent,
        ''' so each gap in the markup needs its own instance rather than a shared one.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control226() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67689, 16, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the 140px left-floating column for the label. The matching &lt;/div&gt; is at the
        ''' start of the string in __BuildControl__control229, so edit the two together or the row's
        ''' tags stop balancing.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control227() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67767, 58, True})
            Return literal
        End Function

        ''' <summary>
        ''' ApplyStyleSheetSkin runs before ID and Text are assigned. Any skin values for Label are
        ''' applied first, and the explicit caption set below replaces them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel14() As Label
            Dim ctrl As Label = New Label()
            Me.Label14 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label14"
            ctrl.Text = "Account Type"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67825, 71, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control228() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("*")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67965, 1, True})
            Return literal
        End Function

        ''' <summary>
        ''' Wraps the "*" from __BuildControl__control228 in a span with class requiredField.
        ''' Keeping the span in the AccountType_Required field lets server code reach the marker as
        ''' one unit.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountType_Required() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
            Me.AccountType_Required = ctrl
            ctrl.ID = "AccountType_Required"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
            Dim marker As LiteralControl = Me.__BuildControl__control228()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(marker)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67896, 77, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the label column opened by __BuildControl__control227 and opens an unsized float
        ''' for the image and combo box. That second div stays open until
        ''' __BuildControl__control231.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control229() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67973, 72, True})
            Return literal
        End Function

        ''' <summary>
        ''' No ImageUrl is set here and Visible starts False, so the image emits no markup at all
        ''' until server code sets both. AbsMiddle centres it against the combo box text beside it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNodeImage() As Image
            Dim ctrl As Image = New Image()
            Me.NodeImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NodeImage"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.Visible = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68045, 82, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control230() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68127, 22, True})
            Return literal
        End Function

        ''' <summary>
        ''' AutoPostBack True with CausesValidation False posts the page back as soon as an item is
        ''' chosen, without running validators. Filter Contains matches typed text anywhere in an
        ''' item name, and AllowCustomText False limits the value to listed items. The three
        ''' OnClient strings name browser functions, so renaming one here or in the page script
        ''' quietly drops that handler. The 414px width matches the DomainOrHost box, which keeps
        ''' the two rows aligned.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImageComboBox() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
            Me.ImageComboBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ImageComboBox"
            ctrl.Skin = "Metro"
            ctrl.Width = New Unit(414.0R, UnitType.Pixel)
            ctrl.AutoPostBack = True
            ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
            ctrl.CausesValidation = False
            ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
            ctrl.AllowCustomText = False
            ctrl.MarkFirstMatch = False
            ctrl.OnClientFocus = "OnClientFocus"
            ctrl.OnClientItemsRequested = "onItemsRequested"
            ctrl.OnClientDropDownClosing = "onDropDownClosing"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68149, 366, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the float div opened in __BuildControl__control229. Together with
        ''' __BuildControl__control227 this keeps the row's div tags balanced.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control231() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                 </div>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68515, 39, True})
            Return literal
        End Function

        ''' <summary>
        ''' Assembles the account-type row in this order: opening literal, label, required marker,
        ''' literal, node image, literal, combo box, closing literal. Each non-literal builder
        ''' stores its control in a page field before returning it. After this call, AccountTypeDiv,
        ''' Label14, AccountType_Required, NodeImage and ImageComboBox all point at the controls
        ''' placed here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.AccountTypeDiv = ctrl
            ctrl.ID = "AccountTypeDiv"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim openingLiteral As LiteralControl = Me.__BuildControl__control227()
            Dim accountTypeLabel As Label
            Dim requiredMarker As HtmlGenericControl
            Dim literalAfterLabel As LiteralControl
            Dim nodeImg As Image
            Dim literalAfterImage As LiteralControl
            Dim comboBox As Global.Telerik.Web.UI.RadComboBox
            Dim closingLiteral As LiteralControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(openingLiteral)
            accountTypeLabel = Me.__BuildControlLabel14()
            parser.AddParsedSubObject(accountTypeLabel)
            requiredMarker = Me.__BuildControlAccountType_Required()
            parser.AddParsedSubObject(requiredMarker)
            literalAfterLabel = Me.__BuildControl__control229()
            parser.AddParsedSubObject(literalAfterLabel)
            nodeImg = Me.__BuildControlNodeImage()
            parser.AddParsedSubObject(nodeImg)
            literalAfterImage = Me.__BuildControl__control230()
            parser.AddParsedSubObject(literalAfterImage)
            comboBox = Me.__BuildControlImageComboBox()
            parser.AddParsedSubObject(comboBox)
            closingLiteral = Me.__BuildControl__control231()
            parser.AddParsedSubObject(closingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67705, 855, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control232() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "            " & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68560, 28, True})
            Return literal
        End Function

        ''' <summary>
        ''' Starts a one-row, three-cell table for the domain/host line. The tags opened here are
        ''' closed in later literals. __BuildControl__control235 ends the inner div and the first
        ''' cell. __BuildControl__control241 ends the second cell. __BuildControl__control244 ends
        ''' the third cell, the row and the table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control233() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px; vertical-align: text-top;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68649, 234, True})
            Return literal
        End Function

        ''' <summary>
        ''' Kept in DomainHostLabel. As with Label14, the skin is applied before the caption, so the
        ''' Text set here is what renders unless code changes it later.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDomainHostLabel() As Label
            Dim ctrl As Label = New Label()
            Me.DomainHostLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DomainHostLabel"
            ctrl.Text = "Domain or Host"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68883, 81, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control234() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("*")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 69040, 1, True})
            Return literal
        End Function

        ''' <summary>
        ''' Same shape as the account-type marker: a requiredField span that holds the literal "*"
        ''' from __BuildControl__control234, reachable through DomainHostRequiredIndicator.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDomainHostRequiredIndicator() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
            Me.DomainHostRequiredIndicator = ctrl
            ctrl.ID = "DomainHostRequiredIndicator"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
            Dim marker As LiteralControl = Me.__BuildControl__control234()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(marker)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68964, 84, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Opens the 418px cell that holds the 414px autocomplete box and the search icon drawn
        ''' over it, which leaves 4px to spare.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control235() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 69048, 107, True})
            Return literal
        End Function

        ''' <summary>
        ''' This literal is built inside the dropdown item template rather than directly under the
        ''' page. TemplateControl is therefore set to this page by hand, which gives the literal the
        ''' page as its template context even though its parent is a dropdown item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control237() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                 ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 69551, 35, True})
            Return literal
        End Function

        ''' <summary>
        ''' One image is built for each dropdown entry, so unlike the other builders it is not
        ''' stored in a page field, which could only hold the last one made. The "~" in ImageUrl is
        ''' resolved against the application root when the image renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control238() As Image
            Dim ctrl As Image = New Image()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DomainHostImage"
            ctrl.BorderStyle = BorderStyle.None
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ctrl.ImageUrl = "~/images/black-hosts-12.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 12px; height: 12px; margin-bottom: -3px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69586, 179, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' DataBoundLiteralControl(2, 1) holds two static strings and one bound slot, and renders
        ''' static 0, then bound 0, then static 1. For an entry whose DomainOrHost is "web01", the
        ''' output is a non-breaking space, a line break and indent, then web01, then another line
        ''' break and indent. The slot stays empty until the DataBinding handler wired below runs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control239() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, "&nbsp;" & vbCrLf & "                                 ")
            ctrl.SetStaticString(1, vbCrLf & "                             ")
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control239
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69765, 122, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs when the dropdown item binds. The cast of BindingContainer to DropDownItem throws
        ''' InvalidCastException if this literal is ever placed in another kind of container. The
        ''' DomainOrHost value is read from the item's DataItem and HTML-encoded before it is
        ''' stored, so a value such as a&lt;b reaches the page as a&amp;lt;b instead of being parsed
        ''' as markup.
        ''' </summary>
        Public Sub __DataBind__control239(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Global.Telerik.Web.UI.AutoCompleteBox.DropDownItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, Global.Telerik.Web.UI.AutoCompleteBox.DropDownItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "DomainOrHost")), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template method passed to CompiledTemplateBuilder. It runs once for each dropdown entry,
        ''' with that entry's container as __ctrl, and fills the container with leading whitespace,
        ''' then the host icon, then the bound text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control236(ByVal __ctrl As Control)
            Dim leadingLiteral As LiteralControl = Me.__BuildControl__control237()
            Dim hostImage As Image
            Dim boundLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(leadingLiteral)
            hostImage = Me.__BuildControl__control238()
            parser.AddParsedSubObject(hostImage)
            boundLiteral = Me.__BuildControl__control239()
            parser.AddParsedSubObject(boundLiteral)
        End Sub

        ''' <summary>
        ''' Creates the host picker. DropDownItemTemplate wraps __BuildControl__control236, so every
        ''' result row is drawn with the host icon and the encoded name. DataTextField must stay
        ''' "DomainOrHost" to match the field read in __DataBind__control239, and DataValueField
        ''' "ID" supplies each entry's value. Token input with AllowCustomEntry False accepts only
        ''' listed entries, never free text, and at most 50 results are listed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDomainOrHost() As Global.Telerik.Web.UI.RadAutoCompleteBox
            Dim ctrl As Global.Telerik.Web.UI.RadAutoCompleteBox = New Global.Telerik.Web.UI.RadAutoCompleteBox()
            Me.DomainOrHost = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.DropDownItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control236))
            ctrl.ID = "DomainOrHost"
            ctrl.Width = New Unit(414.0R, UnitType.Pixel)
            ctrl.DropDownWidth = New Unit(414.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.MaxResultCount = 50
            ctrl.ShowLoadingIcon = False
            CType(ctrl, IAttributeAccessor).SetAttribute("DropDownSettings-CssClass", "SearchWordWrap")
            ctrl.DataTextField = "DomainOrHost"
            ctrl.DataValueField = "ID"
            ctrl.AllowCustomEntry = False
            ctrl.InputType = Global.Telerik.Web.UI.RadAutoCompleteInputType.Token
            ctrl.TextSettings.SelectionMode = Global.Telerik.Web.UI.RadAutoCompleteSelectionMode.Single
            ' "onLoad" names a browser function that runs when the box starts up on the client, so
            ' it has to exist in the page script under that exact name.
            ctrl.OnClientLoad = "onLoad"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69155, 841, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control240() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 69996, 28, True})
            Return literal
        End Function

        ''' <summary>
        ''' Decorative magnifier laid over the autocomplete input. Relative positioning with top
        ''' -21px lifts it onto the box rendered just before it, with only whitespace between them,
        ''' and right 7px keeps it inside the box's right edge. Changing the box height or the order
        ''' of these children moves the icon off the input.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchButtonIcon() As Image
            Dim ctrl As Image = New Image()
            Me.SearchButtonIcon = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchButtonIcon"
            ctrl.BorderStyle = BorderStyle.None
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ctrl.ImageUrl = "~/images/grey-search-16.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; position: relative; top: -21px; right: 7px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70024, 190, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Ends the box cell and opens a top-aligned third cell. The &amp;nbsp; puts a gap between
        ''' the box and the remote-session button.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control241() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(" " & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""vertical-align: top;"">" & vbCrLf & "                        &nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 70214, 115, True})
            Return literal
        End Function

        ''' <summary>
        ''' CausesValidation False lets this button post back without running validators. Its
        ''' ImageUrl starts with "/" rather than "~", so the path is used from the site root as
        ''' written. The "~" paths elsewhere in this class resolve against the application root
        ''' instead.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteSessionButton() As ImageButton
            Dim ctrl As ImageButton = New ImageButton()
            Me.RemoteSessionButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RemoteSessionButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            ctrl.Width = New Unit(22.0R, UnitType.Pixel)
            ctrl.Height = New Unit(22.0R, UnitType.Pixel)
            ctrl.ImageUrl = "/images/rsl_rdp.png"
            ctrl.ToolTip = "Click to Launch Remote Session to this Host with these Account Credentials."
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 2px;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70329, 268, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control242() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 70597, 32, True})
            Return literal
        End Function

        ''' <summary>
        ''' A plain HTML image tag with no server processing. It appears only when the
        ''' RecordingWarning span around it is made visible.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control243() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("<img src=""/images/red-sessionrecording-16.png"" alt=""Your sessions will be recorded"" title=""Your sessions will be recorded"" style=""margin-bottom: 3px;"" />")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 70688, 153, True})
            Return literal
        End Function

        ''' <summary>
        ''' Visible False drops the span and its image from the output entirely. Server code must
        ''' set it to True for the recording notice to render.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRecordingWarning() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
            Me.RecordingWarning = ctrl
            ctrl.ID = "RecordingWarning"
            ctrl.Visible = False
            Dim warningImage As LiteralControl = Me.__BuildControl__control243()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(warningImage)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70629, 219, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the third cell, the row and the table opened in __BuildControl__control233.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control244() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>                " & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 70848, 110, True})
            Return literal
        End Function

        ''' <summary>
        ''' Assembles the domain/host row. The locals are declared out of order, but only the
        ''' AddParsedSubObject sequence matters: table markup, label, marker, cell change,
        ''' autocomplete box, gap, search icon, cell change, session button, gap, recording warning,
        ''' closing markup. The search icon's negative offset depends on it coming right after the
        ''' autocomplete box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDomainHostDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.DomainHostDiv = ctrl
            ctrl.ID = "DomainHostDiv"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim openingLiteral As LiteralControl = Me.__BuildControl__control233()
            Dim literalAfterButton As LiteralControl
            Dim recordingSpan As HtmlGenericControl
            Dim closingLiteral As LiteralControl
            Dim hostLabel As Label
            Dim requiredMarker As HtmlGenericControl
            Dim literalAfterLabel As LiteralControl
            Dim autoCompleteBox As Global.Telerik.Web.UI.RadAutoCompleteBox
            Dim literalAfterBox As LiteralControl
            Dim searchIcon As Image
            Dim literalAfterIcon As LiteralControl
            Dim sessionButton As ImageButton
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(openingLiteral)
            hostLabel = Me.__BuildControlDomainHostLabel()
            parser.AddParsedSubObject(hostLabel)
            requiredMarker = Me.__BuildControlDomainHostRequiredIndicator()
            parser.AddParsedSubObject(requiredMarker)
            literalAfterLabel = Me.__BuildControl__control235()
            parser.AddParsedSubObject(literalAfterLabel)
            autoCompleteBox = Me.__BuildControlDomainOrHost()
            parser.AddParsedSubObject(autoCompleteBox)
            literalAfterBox = Me.__BuildControl__control240()
            parser.AddParsedSubObject(literalAfterBox)
            searchIcon = Me.__BuildControlSearchButtonIcon()
            parser.AddParsedSubObject(searchIcon)
            literalAfterIcon = Me.__BuildControl__control241()
            parser.AddParsedSubObject(literalAfterIcon)
            sessionButton = Me.__BuildControlRemoteSessionButton()
            parser.AddParsedSubObject(sessionButton)
            literalAfterButton = Me.__BuildControl__control242()
            parser.AddParsedSubObject(literalAfterButton)
            recordingSpan = Me.__BuildControlRecordingWarning()
            parser.AddParsedSubObject(recordingSpan)
            closingLiteral = Me.__BuildControl__control244()
            parser.AddParsedSubObject(closingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68588, 2376, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control245() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 70964, 16, True})
            Return literal
        End Function

    End Class
End Namespace
