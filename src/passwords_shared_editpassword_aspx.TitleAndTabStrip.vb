Option Strict On
Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the page title label. The label is stored in the TitleLabel field before any property
    ''' is set, so page code and the returned tree share one instance. The stylesheet skin is
    ''' applied first, so the ID and Text set after it take precedence over any skin values.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlTitleLabel() As WebControls.Label
        Dim ctrl As New WebControls.Label()
        TitleLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TitleLabel"
        ctrl.Text = "Edit Password"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63944, 75, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Static markup that closes the title container and then draws a 200px-wide divider line. It
    ''' only gives balanced HTML if the matching opening div has already been written by the literal
    ''' or controls before it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control200() As LiteralControl
        Dim ctrl As New LiteralControl("</div> " & vbCrLf & "            <div class=""line"" style=""width: 200px;""></div>  " & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64019, 81, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The description text ends in "the " on purpose. __RenderRadCodeBlock2 writes the quoted list
    ''' name straight after this label, so the two read as one sentence.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDescriptionText() As WebControls.Label
        Dim ctrl As New WebControls.Label()
        DescriptionText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DescriptionText"
        ctrl.Text = "Please edit the password below, stored within the "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64208, 117, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' TreePath starts with empty Text. It therefore renders as an empty span unless its Text is
    ''' assigned before the page renders, and it is the second child of RadCodeBlock2.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlTreePath() As WebControls.Label
        Dim ctrl As New WebControls.Label()
        TreePath = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TreePath"
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64429, 60, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the code block that holds the description sentence. The two labels are added as
    ''' parsed children in a fixed order: DescriptionText becomes Controls(0) and TreePath becomes
    ''' Controls(1). The render delegate set below reaches them only by those indexes, so adding,
    ''' removing or reordering children here changes what the sentence prints. With the delegate
    ''' set, the block renders through __RenderRadCodeBlock2 instead of rendering its children one
    ''' after another.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
        Dim ctrl As New RadCodeBlock()
        RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"
        Dim descriptionLabel As WebControls.Label = __BuildControlDescriptionText()
        Dim treePathLabel As WebControls.Label
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(descriptionLabel)
        treePathLabel = __BuildControlTreePath()
        parser.AddParsedSubObject(treePathLabel)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64100, 456, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the title text block by interleaving static HTML with the two child labels and one
    ''' session value. For example, with DescriptionText as built and Session("PasswordList") =
    ''' "A&amp;B", the output reads: Please edit the password below, stored within the
    ''' &lt;strong&gt;'A&amp;amp;B'&lt;/strong&gt; Password List&amp;nbsp; followed by the TreePath
    ''' span and a period. Each static write is bracketed by page-inspector begin/end calls, and the
    ''' calls must stay paired.
    ''' </summary>
    Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 64156, 52, True})
        __w.Write(vbCrLf & "            <div id=""titleText"">" & vbCrLf & "                ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' Controls(0) is DescriptionText, because __BuildControlRadCodeBlock2 added it first.
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 64325, 27, True})
        __w.Write(vbCrLf & "                <strong>'")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 64352, 47, False})
        ' The session value is converted with CStr and then HTML-encoded, so markup characters in
        ' a list name are shown as text. A missing session entry leaves the quotes empty. A stored
        ' value that CStr cannot convert throws during rendering.
        __w.Write(Server.HtmlEncode(CStr(Session("PasswordList"))))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 64399, 30, True})
        __w.Write("'</strong> Password List&nbsp;")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' Controls(1) is TreePath, so the path text appears after "Password List" and before the
        ' closing period.
        parameterContainer.Controls(1).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 64489, 44, True})
        __w.Write(".<br /><br />" & vbCrLf & "             </div>" & vbCrLf & "        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' These whitespace-only literals keep the rendered markup spaced the way the page source lays
    ''' it out; they carry no content.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control201() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64556, 12, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control202() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64624, 10, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control203() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "           ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64706, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The first tab. Its position in the Tabs collection is index 0, which matches the strip's
    ''' SelectedIndex of 0, so it is the tab shown selected at first.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control205() As RadTab
        Dim ctrl As New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Details"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65003, 57, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control206() As RadTab
        Dim ctrl As New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Notes"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65078, 46, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control207() As RadTab
        Dim ctrl As New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65142, 49, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The fourth tab, index 3. All tabs are built without an ID, so code that needs a particular
    ''' tab must find it by position or text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control208() As RadTab
        Dim ctrl As New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Active Directory Actions"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65209, 65, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Starts hidden. A hidden tab still keeps its index (4) in the collection, so the indexes of
    ''' the tabs after it do not shift when it is hidden or shown.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control209() As RadTab
        Dim ctrl As New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset Options"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65292, 70, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The sixth tab, index 5; it is hidden at build time like the tabs at indexes 4 and 6.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control210() As RadTab
        Dim ctrl As New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Heartbeat Options"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65380, 74, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The last tab, index 6, also hidden at build time.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control211() As RadTab
        Dim ctrl As New RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Browser Form Fields"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65472, 76, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the tab collection in a fixed order that sets each tab's index: 0 Password Details, 1
    ''' Notes, 2 Security, 3 Active Directory Actions, 4 Reset Options, 5 Heartbeat Options, 6
    ''' Browser Form Fields. Tabs linked to a multipage without their own page view IDs pair with
    ''' page views by index, so reordering here changes which view each tab opens.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control204(ByVal __ctrl As RadTabCollection)
        Dim detailsTab As RadTab = __BuildControl__control205()
        __ctrl.Add(detailsTab)
        Dim notesTab As RadTab = __BuildControl__control206()
        __ctrl.Add(notesTab)
        Dim securityTab As RadTab = __BuildControl__control207()
        __ctrl.Add(securityTab)
        Dim directoryTab As RadTab = __BuildControl__control208()
        __ctrl.Add(directoryTab)
        Dim resetTab As RadTab = __BuildControl__control209()
        __ctrl.Add(resetTab)
        Dim heartbeatTab As RadTab = __BuildControl__control210()
        __ctrl.Add(heartbeatTab)
        Dim formFieldsTab As RadTab = __BuildControl__control211()
        __ctrl.Add(formFieldsTab)
    End Sub

    ''' <summary>
    ''' Configures the tab strip that switches the views of the control whose ID is RadMultiPage1.
    ''' That ID must match a multipage reachable from this strip. The strip is 716px wide and 100%
    ''' high. Scroll buttons on the right appear when the tabs overflow that width. CausesValidation
    ''' is off, so changing tabs does not run page validators.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim ctrl As New RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = TabStripOrientation.HorizontalTop
        Dim size As New WebControls.Unit(716.0, WebControls.UnitType.Pixel)
        ctrl.Width = size
        size = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
        ctrl.Height = size
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.ScrollChildren = True
        ctrl.ScrollButtonsPosition = TabStripScrollButtonsPosition.Right
        ctrl.CausesValidation = False
        ' Tabs are added after SelectedIndex is set to 0; index 0 refers to the first tab added
        ' here.
        __BuildControl__control204(ctrl.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 64721, 880, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' This HTML comment is sent to the browser as part of the page output. The lack of spacing
    ''' between the tab strip and the multipage is deliberate layout, not a missing separator.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control212() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65601, 116, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control213() As LiteralControl
        Dim ctrl As New LiteralControl(" <!--Float left is required here so the Multipage is of correct height -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Password Details Tab -->" & vbCrLf & "        " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65845, 148, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control214() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "            <div style=""padding-left: 15px; padding-right: 15px; padding-top: 15px; padding-bottom: 0px;"">" & vbCrLf & "                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66054, 140, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a one-row, three-cell table: a 140px caption cell, a 418px field cell and a final cell
    ''' for the permalink icon. The tags opened here are closed by the literals built in
    ''' __BuildControl__control216, 217 and 219, so those pieces must stay in this order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control215() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66250, 208, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel7() As WebControls.Label
        Dim ctrl As New WebControls.Label()
        Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Title"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66458, 63, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the caption div with a required-field asterisk, then opens the field cell. The inner
    ''' div is 275px wide while the text box is 410px, so the box is wider than its div.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control216() As LiteralControl
        Dim ctrl As New LiteralControl("<span class=""requiredField"">*</span></div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66521, 183, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The title text box is 410px wide. MaxLength 255 is rendered as the input's maxlength
    ''' attribute, so it limits typing in the browser. The control is stored in Title_Field before
    ''' it is returned.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlTitle_Field() As WebControls.TextBox
        Dim ctrl As New WebControls.TextBox()
        Title_Field = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Title_Field"
        Dim size As New WebControls.Unit(410.0, WebControls.UnitType.Pixel)
        ctrl.Width = size
        ctrl.MaxLength = 255
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66704, 89, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control217() As LiteralControl
        Dim ctrl As New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & vbTab & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66793, 82, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The permalink element carries only class, style and title attributes. It has no ID and no
    ''' field, so server code cannot reach it by name; any behaviour it has comes from its class
    ''' outside this tree.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control218() As HtmlControls.HtmlGenericControl
        Dim ctrl As New HtmlControls.HtmlGenericControl("div")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "copypermalink")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 0px; margin-top: 2px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy Password Permalink to the Clipboard")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66875, 140, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control219() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67015, 94, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the server-side div that wraps the Title row, fixed at 30px high. Children are added
    ''' in document order, alternating static markup with Label7, Title_Field and the permalink div,
    ''' so the HTML strings and controls together form a balanced table. Because TitleDiv is a
    ''' server control with an ID, hiding it removes the whole row, markup included.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlTitleDiv() As HtmlControls.HtmlGenericControl
        Dim ctrl As New HtmlControls.HtmlGenericControl("div")
        TitleDiv = ctrl
        ctrl.ID = "TitleDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim tableStart As LiteralControl = __BuildControl__control215()
        Dim titleCaption As WebControls.Label
        Dim captionEnd As LiteralControl
        Dim titleBox As WebControls.TextBox
        Dim fieldEnd As LiteralControl
        Dim permalinkDiv As HtmlControls.HtmlGenericControl
        Dim tableEnd As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(tableStart)
        titleCaption = __BuildControlLabel7()
        parser.AddParsedSubObject(titleCaption)
        captionEnd = __BuildControl__control216()
        parser.AddParsedSubObject(captionEnd)
        titleBox = __BuildControlTitle_Field()
        parser.AddParsedSubObject(titleBox)
        fieldEnd = __BuildControl__control217()
        parser.AddParsedSubObject(fieldEnd)
        permalinkDiv = __BuildControl__control218()
        parser.AddParsedSubObject(permalinkDiv)
        tableEnd = __BuildControl__control219()
        parser.AddParsedSubObject(tableEnd)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66194, 921, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control220() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67115, 14, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the 140px caption column for the Managed Account row, the same width as the caption
    ''' cell in the Title row, so the two rows line up.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control221() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67193, 58, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel5() As WebControls.Label
        Dim ctrl As New WebControls.Label()
        Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "Managed Account"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67251, 73, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control222() As LiteralControl
        Dim ctrl As New LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67324, 24, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' AutoPostBack posts the page back as soon as the box is ticked or cleared, so the server can
    ''' react before the form is submitted.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordResetEnabled() As WebControls.CheckBox
        Dim ctrl As New WebControls.CheckBox()
        PasswordResetEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetEnabled"
        ctrl.AutoPostBack = True
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67348, 77, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The caption is plain text next to the checkbox, not the checkbox's own Text, so clicking the
    ''' words does not toggle the box.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control223() As LiteralControl
        Dim ctrl As New LiteralControl(" Enabled for Resets&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67425, 31, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heartbeat checkbox. Like PasswordResetEnabled it posts back on every change, so both can
    ''' trigger server round trips from the same row.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHeartbeatEnabled() As WebControls.CheckBox
        Dim ctrl As New WebControls.CheckBox()
        HeartbeatEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HeartbeatEnabled"
        ctrl.AutoPostBack = True
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67456, 73, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control224() As LiteralControl
        Dim ctrl As New LiteralControl(" Enabled for Heartbeat&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67529, 28, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The help icon starts hidden with an empty tooltip; it stays invisible unless both are
    ''' changed before rendering. The "~/" in ImageUrl is resolved against the application root.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordResetHelp() As WebControls.Image
        Dim ctrl As New WebControls.Image()
        PasswordResetHelp = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetHelp"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = ""
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67557, 112, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Trailing whitespace literal that ends this group of controls.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control225() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67669, 14, True})
        Return ctrl
    End Function
End Class
End Namespace
