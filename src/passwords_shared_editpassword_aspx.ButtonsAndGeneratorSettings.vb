Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Info icon for the notice about discarded changes. The skin is applied first, then the red
    ''' info image is set, aligned to the bottom of the text line that follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.Image4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image4"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174657, 99, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text of the notice. The leading &amp;nbsp; keeps a space between it and Image4, which
    ''' renders just before it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control876() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                &nbsp;No changes to this record will be saved when you click the 'Close' button." & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174756, 112, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the note saying that changes are not saved on Close. The div starts with Visible
    ''' False, so none of its children render until server code shows it. Its children go in as the
    ''' literal from __BuildControl__control875, then Image4, then the note text, in that order. The
    ''' float and left padding place the note beside whatever precedes it in the container.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlViewPermissionsDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ViewPermissionsDiv = ctrl
        ctrl.ID = "ViewPermissionsDiv"
        ctrl.Visible = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 20px; float: left;")
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control875()
        Dim infoImage As Global.System.Web.UI.WebControls.Image
        Dim noteLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        infoImage = Me.__BuildControlImage4()
        parser.AddParsedSubObject(infoImage)
        noteLiteral = Me.__BuildControl__control876()
        parser.AddParsedSubObject(noteLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174538, 336, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace between the notice and the progress image. A new literal is created on every call
    ''' because a control can belong to only one parent.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control877() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174874, 14, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Starts as the spacer image, so it takes up its place in the bar without showing anything. It
    ''' can be reached through SaveProgressImage and is centred vertically against the link text
    ''' around it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveProgressImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.SaveProgressImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveProgressImage"
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174888, 105, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control878() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174993, 14, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The "Save" literal becomes the LinkButton's only child, and a LinkButton renders its child
    ''' controls as the link's content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control879() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175143, 4, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' OnClientClick runs processSave() in the browser and then returns false, which cancels the
    ''' link's own postback. A plain click therefore never raises the server Click event on its own,
    ''' and any save goes through processSave. CausesValidation False also keeps validators out of
    ''' any postback this button makes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "processSave(); return false;"
        Dim textLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control879()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175007, 157, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control880() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175164, 14, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control881() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl("Cancel")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175299, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Unlike SaveButton, this button has no OnClientClick, so a click posts back directly.
    ''' CausesValidation False skips validators, so cancelling still works when fields are invalid.
    ''' The 32px right margin spaces it from the end of the button bar closed just after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 32px;")
        Dim textLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control881()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175178, 144, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the button-bar div and writes an HTML comment that reaches the browser unchanged. The
    ''' controls built after it are the password-generator settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control882() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "    <!-- Beginning Hidden Fields -->" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175322, 62, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Every generator setting from here on is built with Visible False, so none of them renders an
    ''' input tag. The browser never sees or posts them, and their values can be set and read only
    ''' by server code. Text is empty, so this box would have no caption even if it were shown.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeAlphaSpecial() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PG_IncludeAlphaSpecial = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeAlphaSpecial"
        ctrl.Text = ""
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175384, 83, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Line break between two hidden settings. Each later pair is separated by its own literal of
    ''' this same shape.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control883() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175467, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden flag built like PG_IncludeAlphaSpecial, with an empty caption. Checked is never set
    ''' here, so it starts unchecked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeWordPhrases() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PG_IncludeWordPhrases = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeWordPhrases"
        ctrl.Text = ""
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175473, 82, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control884() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175555, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden length setting. The 50px width has no effect while Visible is False. The value is
    ''' held as text, so code that needs a number has to parse it and handle an empty string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMinLength() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.MinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinLength"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175561, 84, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control885() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175645, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Upper length bound, hidden in the same way as MinLength. The two boxes are independent text
    ''' fields, and nothing in this builder ties one value to the other.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMaxLength() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.MaxLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaxLength"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175651, 84, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control886() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175735, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The caption "Lower-case" would label the box only if it were made visible. While hidden it
    ''' renders nothing, and Checked starts False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLowerCaseChars() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.LowerCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LowerCaseChars"
        ctrl.Text = "Lower-case"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175741, 85, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control887() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175826, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same shape as LowerCaseChars, captioned "Upper-case" and kept in UpperCaseChars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpperCaseChars() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.UpperCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpperCaseChars"
        ctrl.Text = "Upper-case"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175832, 85, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control888() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175917, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden "Numbers" flag stored in NumberChars. Like the other character-class boxes, it starts
    ''' unchecked because Checked is never assigned here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumberChars() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.NumberChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumberChars"
        ctrl.Text = "Numbers"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175923, 79, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control889() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176002, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' No Text is set, so this box has no caption at all. The IncludeHigherAlphaRatio field is the
    ''' only way to reach it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIncludeHigherAlphaRatio() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.IncludeHigherAlphaRatio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeHigherAlphaRatio"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176008, 76, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control890() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176084, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden flag with no caption, reached through IncludeAmbiguousChars and unchecked by default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIncludeAmbiguousChars() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.IncludeAmbiguousChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeAmbiguousChars"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176090, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control891() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176164, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden flag for special characters. Its list of characters lives in the SpecialChars text
    ''' box built a few steps later.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIncludeSpecialChars() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.IncludeSpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeSpecialChars"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176170, 72, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control892() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176242, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box that goes with IncludeSpecialChars. Text is not set, so it starts empty, and the
    ''' 250px width matters only if it is ever shown.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSpecialChars() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.SpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpecialChars"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176248, 88, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control893() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176336, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden flag for brackets, paired with the BracketChars text box that follows it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIncludeBrackets() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.IncludeBrackets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeBrackets"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176342, 68, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control894() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176410, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Holds the bracket characters as plain text alongside IncludeBrackets. It is empty until
    ''' server code fills it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBracketChars() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.BracketChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BracketChars"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176416, 88, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control895() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176504, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden word-count setting. It is held as text, so the value has to be parsed before it is
    ''' used and may be empty.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_NumberOfWords() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PG_NumberOfWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_NumberOfWords"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176510, 92, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control896() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176602, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden maximum word length, also stored as text, with the same 250px width as the other
    ''' generator text boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_MaximumWordLength() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PG_MaximumWordLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_MaximumWordLength"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176608, 96, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control897() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176704, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The last hidden generator setting built in this group: another 250px text box with Visible
    ''' False, reached through PG_PrefixAppendWords.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPG_PrefixAppendWords() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PG_PrefixAppendWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_PrefixAppendWords"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176710, 96, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' This whitespace still renders even though every setting around it is hidden. As a result,
    ''' the output after the hidden-fields comment is only line breaks and indentation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control898() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176806, 6, True})
        Return ctrl
    End Function

End Class
End Namespace
