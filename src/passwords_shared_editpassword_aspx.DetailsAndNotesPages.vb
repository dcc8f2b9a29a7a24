Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the password details tab, the notes tab and the opening rows of the security tab as
    ''' Telerik page views with their children. Most builders create one control, store the ones
    ''' they give an ID in a page field, set attributes, build children through other builders and
    ''' append them with AddParsedSubObject in markup order, then pass themselves to
    ''' __PageInspector_SetTraceData and return, so a parent's trace call follows every trace call
    ''' made while building its children. Literals carry the static HTML around the server controls,
    ''' and a tag opened in one literal is often closed by a later one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbottomPositionDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' An empty div: its 1px height, 510px width, float and relative position come only from
        ' the inline style set below, and nothing is appended to it, so it takes up layout space
        ' but renders no content.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.bottomPositionDiv = __ctrl
        __ctrl.ID = "bottomPositionDiv"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 1px; float: left; width: 510px; position: relative; margin-top: 10px; margin-bottom: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137325, 155, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control600() As System.Web.UI.LiteralControl
        ' Only a line break and indentation, which keeps the rendered HTML laid out like the
        ' markup after the bottom div.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137480, 10, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordDetailsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordDetailsPage = __ctrl
        ' The style sheet theme's default skin is applied before the ID and children are set, so
        ' any property assigned after this call overrides what the skin supplied.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordDetailsPage"
        ' Children alternate between a literal and a server control; each is built and appended
        ' before the next is built, so the append order below is the order in which the tab's
        ' contents render.
        Dim literal214 As System.Web.UI.LiteralControl = Me.__BuildControl__control214()
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(literal214)
        ' The field sections come in this order: title, password reset, account type, domain host,
        ' user name and description, then generic fields 1 through 10, then URL and expiry date.
        Dim titleDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlTitleDiv()
        parser.AddParsedSubObject(titleDiv)
        Dim literal220 As System.Web.UI.LiteralControl = Me.__BuildControl__control220()
        parser.AddParsedSubObject(literal220)
        Dim passwordResetDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPasswordResetDiv()
        parser.AddParsedSubObject(passwordResetDiv)
        Dim literal226 As System.Web.UI.LiteralControl = Me.__BuildControl__control226()
        parser.AddParsedSubObject(literal226)
        Dim accountTypeDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlAccountTypeDiv()
        parser.AddParsedSubObject(accountTypeDiv)
        Dim literal232 As System.Web.UI.LiteralControl = Me.__BuildControl__control232()
        parser.AddParsedSubObject(literal232)
        Dim domainHostDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlDomainHostDiv()
        parser.AddParsedSubObject(domainHostDiv)
        Dim literal245 As System.Web.UI.LiteralControl = Me.__BuildControl__control245()
        parser.AddParsedSubObject(literal245)
        Dim userNameDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlUserNameDiv()
        parser.AddParsedSubObject(userNameDiv)
        Dim literal251 As System.Web.UI.LiteralControl = Me.__BuildControl__control251()
        parser.AddParsedSubObject(literal251)
        Dim descriptionDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlDescriptionDiv()
        parser.AddParsedSubObject(descriptionDiv)
        Dim literal256 As System.Web.UI.LiteralControl = Me.__BuildControl__control256()
        parser.AddParsedSubObject(literal256)
        ' The ten generic field sections are built by ten separate builders in numeric order, each
        ' followed by its own literal, so reordering them means moving the builder and its literal
        ' together.
        Dim genericField1Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField1Div()
        parser.AddParsedSubObject(genericField1Div)
        Dim literal282 As System.Web.UI.LiteralControl = Me.__BuildControl__control282()
        parser.AddParsedSubObject(literal282)
        Dim genericField2Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField2Div()
        parser.AddParsedSubObject(genericField2Div)
        Dim literal308 As System.Web.UI.LiteralControl = Me.__BuildControl__control308()
        parser.AddParsedSubObject(literal308)
        Dim genericField3Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField3Div()
        parser.AddParsedSubObject(genericField3Div)
        Dim literal334 As System.Web.UI.LiteralControl = Me.__BuildControl__control334()
        parser.AddParsedSubObject(literal334)
        Dim genericField4Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField4Div()
        parser.AddParsedSubObject(genericField4Div)
        Dim literal360 As System.Web.UI.LiteralControl = Me.__BuildControl__control360()
        parser.AddParsedSubObject(literal360)
        Dim genericField5Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField5Div()
        parser.AddParsedSubObject(genericField5Div)
        Dim literal386 As System.Web.UI.LiteralControl = Me.__BuildControl__control386()
        parser.AddParsedSubObject(literal386)
        Dim genericField6Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField6Div()
        parser.AddParsedSubObject(genericField6Div)
        Dim literal412 As System.Web.UI.LiteralControl = Me.__BuildControl__control412()
        parser.AddParsedSubObject(literal412)
        Dim genericField7Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField7Div()
        parser.AddParsedSubObject(genericField7Div)
        Dim literal438 As System.Web.UI.LiteralControl = Me.__BuildControl__control438()
        parser.AddParsedSubObject(literal438)
        Dim genericField8Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField8Div()
        parser.AddParsedSubObject(genericField8Div)
        Dim literal464 As System.Web.UI.LiteralControl = Me.__BuildControl__control464()
        parser.AddParsedSubObject(literal464)
        Dim genericField9Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField9Div()
        parser.AddParsedSubObject(genericField9Div)
        Dim literal490 As System.Web.UI.LiteralControl = Me.__BuildControl__control490()
        parser.AddParsedSubObject(literal490)
        Dim genericField10Div As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGenericField10Div()
        parser.AddParsedSubObject(genericField10Div)
        Dim literal516 As System.Web.UI.LiteralControl = Me.__BuildControl__control516()
        parser.AddParsedSubObject(literal516)
        Dim urlDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlURLDiv()
        parser.AddParsedSubObject(urlDiv)
        Dim literal522 As System.Web.UI.LiteralControl = Me.__BuildControl__control522()
        parser.AddParsedSubObject(literal522)
        Dim expiryDateDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlExpiryDateDiv()
        parser.AddParsedSubObject(expiryDateDiv)
        Dim literal529 As System.Web.UI.LiteralControl = Me.__BuildControl__control529()
        parser.AddParsedSubObject(literal529)
        ' ExpiryDateUpdateLabel is a generic HTML element placed directly after the expiry date
        ' section, not a Label web control, so it is reached through the properties of
        ' HtmlGenericControl.
        Dim expiryDateUpdateLabel As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlExpiryDateUpdateLabel()
        parser.AddParsedSubObject(expiryDateUpdateLabel)
        Dim literal530 As System.Web.UI.LiteralControl = Me.__BuildControl__control530()
        parser.AddParsedSubObject(literal530)
        ' line1 and line2 bracket PasswordPanel, which is the only RadAjaxPanel among this page
        ' view's direct children; everything else appended here is a literal or a generic HTML
        ' element.
        Dim line1Control As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlline1()
        parser.AddParsedSubObject(line1Control)
        Dim literal531 As System.Web.UI.LiteralControl = Me.__BuildControl__control531()
        parser.AddParsedSubObject(literal531)
        Dim passwordPanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlPasswordPanel()
        parser.AddParsedSubObject(passwordPanel)
        Dim literal573 As System.Web.UI.LiteralControl = Me.__BuildControl__control573()
        parser.AddParsedSubObject(literal573)
        Dim line2Control As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlline2()
        parser.AddParsedSubObject(line2Control)
        Dim literal574 As System.Web.UI.LiteralControl = Me.__BuildControl__control574()
        parser.AddParsedSubObject(literal574)
        ' OneTimePasswordDiv and PasswordIconsDiv follow the second line, and bottomPositionDiv,
        ' built by the first function in this file, is the last server control on the tab.
        Dim oneTimePasswordDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlOneTimePasswordDiv()
        parser.AddParsedSubObject(oneTimePasswordDiv)
        Dim literal589 As System.Web.UI.LiteralControl = Me.__BuildControl__control589()
        parser.AddParsedSubObject(literal589)
        Dim passwordIconsDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPasswordIconsDiv()
        parser.AddParsedSubObject(passwordIconsDiv)
        Dim literal599 As System.Web.UI.LiteralControl = Me.__BuildControl__control599()
        parser.AddParsedSubObject(literal599)
        Dim bottomDiv As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlbottomPositionDiv()
        parser.AddParsedSubObject(bottomDiv)
        Dim literal600 As System.Web.UI.LiteralControl = Me.__BuildControl__control600()
        parser.AddParsedSubObject(literal600)
        ' Runs only after all children are appended, so it comes after every trace call made while
        ' they were built.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65993, 71519, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control601() As System.Web.UI.LiteralControl
        ' A LiteralControl renders its text without encoding, so the HTML comments in this text
        ' reach the browser unchanged.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Password Details Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Notes Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137512, 239, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control602() As System.Web.UI.LiteralControl
        ' Opens the NotesOuterDiv element, which the literal from __BuildControl__control609
        ' closes; the server-side NotesDiv is appended between the two, so the div nesting spans
        ' three builders.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "            <div id=""NotesOuterDiv"" style=""padding-left: 12px; padding-right: 7px; float: left;"">" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137869, 119, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control603() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138048, 26, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control605() As Global.Telerik.Web.UI.EditorCssFile
        ' Unlike the control builders, this one sets no ID, applies no skin and makes no trace
        ' call; it only carries an app-relative style sheet path, where the leading tilde is
        ' resolved against the application root.
        Dim __ctrl As New Global.Telerik.Web.UI.EditorCssFile()
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control604(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
        ' Fills the collection passed in rather than returning a new one; __BuildControlRadEditor1
        ' passes the editor's own CssFiles, so that list gets this single entry.
        Dim cssFile As Global.Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control605()
        __ctrl.Add(cssFile)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl As New Global.Telerik.Web.UI.RadEditor()
        ' Stored in the RadEditor1 field before any configuration, so page code holds the same
        ' instance that is configured here and later appended to NotesDiv.
        Me.RadEditor1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadEditor1"
        ' Skin, tools file and toolbar mode are set after ApplyStyleSheetSkin, so they take
        ' precedence over the theme. The toolbar mode, new-line mode, strip-formatting options and
        ' content filters are given as numbers cast to their enum types.
        __ctrl.Skin = "Metro"
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarSmall.xml"
        __ctrl.ToolbarMode = CType(1, Global.Telerik.Web.UI.EditorToolbarMode)
        ' Only Design mode is enabled, so the editor offers no other edit mode to switch to.
        __ctrl.EditModes = Global.Telerik.Web.UI.EditModes.Design
        __ctrl.EnableResize = False
        ' New Unit(670.0R, Pixel) renders as 670px. The height is set to 1px and resizing is
        ' disabled, so users cannot drag the editor larger than the size set on the server.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(670.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineMode = CType(4, Global.Telerik.Web.UI.EditorNewLineModes)
        __ctrl.StripFormattingOptions = CType(128, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.ContentFilters = CType(98947, Global.Telerik.Web.UI.EditorFilters)
        ' Absolute positioning takes the editor out of the normal flow inside NotesDiv, so the
        ' length text after it is laid out as if the editor took no space.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute;")
        ' The content-area style sheet is added after all of the editor's scalar properties have
        ' been set.
        Me.__BuildControl__control604(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138074, 679, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control606() As System.Web.UI.LiteralControl
        ' Shows the 8000-character length text and then opens a floating div, which the literal
        ' from __BuildControl__control608 closes after the Notes_Required span; the two literals
        ' must be edited together.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <div style=""float: left; width: 225px;"">(Maximum length of 8000 characters)</div>" & vbCrLf & "                    <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138753, 153, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control607() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("* Required Field")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138969, 16, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotes_Required() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' A span with the requiredField class that holds the marker text. It is kept in the
        ' Notes_Required field, so page code can reach it once the tree is built.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.Notes_Required = __ctrl
        __ctrl.ID = "Notes_Required"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim requiredText As System.Web.UI.LiteralControl = Me.__BuildControl__control607()
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(requiredText)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138906, 86, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control608() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    " & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138992, 46, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotesDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' NotesDiv's children in order: whitespace, RadEditor1, the length text with its open div,
        ' the Notes_Required span, and the literal that closes that div.
        Me.NotesDiv = __ctrl
        __ctrl.ID = "NotesDiv"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 7px;")
        Dim literal603 As System.Web.UI.LiteralControl = Me.__BuildControl__control603()
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(literal603)
        ' The editor is built inside this builder, so it is configured completely before it is
        ' appended to NotesDiv.
        Dim editor As Global.Telerik.Web.UI.RadEditor = Me.__BuildControlRadEditor1()
        parser.AddParsedSubObject(editor)
        Dim literal606 As System.Web.UI.LiteralControl = Me.__BuildControl__control606()
        parser.AddParsedSubObject(literal606)
        Dim requiredSpan As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlNotes_Required()
        parser.AddParsedSubObject(requiredSpan)
        Dim literal608 As System.Web.UI.LiteralControl = Me.__BuildControl__control608()
        parser.AddParsedSubObject(literal608)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137988, 1056, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control609() As System.Web.UI.LiteralControl
        ' Closes NotesOuterDiv, which the literal from __BuildControl__control602 opened.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139044, 32, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotesPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.NotesPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NotesPage"
        ' Absolute positioning, a white background and a z-index of 100 make this page view draw
        ' over the content beneath it instead of flowing beside it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim literal602 As System.Web.UI.LiteralControl = Me.__BuildControl__control602()
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(literal602)
        ' The page view wraps the raw NotesOuterDiv markup, which comes from two literals, around
        ' the server-side NotesDiv.
        Dim notesDivControl As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlNotesDiv()
        parser.AddParsedSubObject(notesDivControl)
        Dim literal609 As System.Web.UI.LiteralControl = Me.__BuildControl__control609()
        parser.AddParsedSubObject(literal609)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137751, 1347, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control610() As System.Web.UI.LiteralControl
        ' As with the literal before the notes tab, the HTML comments in this text are sent to the
        ' browser unchanged.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Notes Tab -->  " & vbCrLf & vbCrLf & "        <!-- Beginning of Security Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139098, 233, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control611() As System.Web.UI.LiteralControl
        ' Opens SecurityDiv, a fieldset, a padded div, a table, the table's first row and that
        ' row's value cell. RequiresCheckOut renders inside that open cell and the next literal
        ' closes it, so any change to this text means checking the literals that follow.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "             <div id=""SecurityDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" & vbCrLf & vbCrLf & "                <fieldset style=""width: 645px;"">" & vbCrLf & "                    <legend>Password Security Settings</legend>" & vbCrLf & "                    <div style=""padding: 5px;"">" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                         <tr>" & vbCrLf & "                             <td>Password Requires Check Out</td>" & vbCrLf & "                             <td>&nbsp;&nbsp;</td>" & vbCrLf & "                             <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139452, 522, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiresCheckOut() As System.Web.UI.WebControls.CheckBox
        ' RequiresCheckOut and ChangeOnCheckin follow one pattern: skin first, then the ID, no
        ' auto postback, and a float style set as a raw attribute through IAttributeAccessor.
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.RequiresCheckOut = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiresCheckOut"
        ' With AutoPostBack off, ticking the box does not submit the form; its state is sent with
        ' the next postback.
        __ctrl.AutoPostBack = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139974, 95, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control612() As System.Web.UI.LiteralControl
        ' Closes the first row's value cell and the row, then opens the Change Password On Check
        ' In row as far as the value cell that holds ChangeOnCheckin.
        Dim __ctrl As New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                         </tr>" & vbCrLf & "                         <tr>" & vbCrLf & "                             <td>Change Password On Check In</td>" & vbCrLf & "                             <td>&nbsp;&nbsp;</td>" & vbCrLf & "                             <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140069, 222, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlChangeOnCheckin() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.ChangeOnCheckin = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChangeOnCheckin"
        __ctrl.AutoPostBack = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140291, 94, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control613() As System.Web.UI.LiteralControl
        ' Closes the ChangeOnCheckin row and opens the Check In Automatically row. Both of its
        ' cells are top-aligned, and its value cell is left open at the end of the text.
        Dim __ctrl As New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                         </tr>" & vbCrLf & "                         <tr>" & vbCrLf & "                             <td style=""vertical-align: top;"">Check In Automatically</td>" & vbCrLf & "                             <td>&nbsp;&nbsp;</td>" & vbCrLf & "                             <td style=""vertical-align: top;"">" & vbCrLf & "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140385, 310, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control615() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Items 00 through 07 are built the same way: the skin is applied, then Text and Value are
        ' set to the same two-digit string. None of them gets an ID or a page field.
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140930, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control616() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        ' 01 is the only item among those built here that is marked Selected.
        __ctrl.Selected = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141024, 64, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control617() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141134, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control618() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141228, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control619() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141322, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control620() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141416, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control621() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141510, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control622() As Global.Telerik.Web.UI.RadComboBoxItem
        ' The last item built in this file; like the others, it makes its own trace call before it
        ' is returned.
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141604, 48, False})
        Return __ctrl
    End Function

End Class
End Namespace
