Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the server controls and raw markup for the password-strength, compliance and status
    ''' area of the edit-password page, plus the start of the one-time-password section. Each
    ''' builder creates one control or one text literal, stores it in the matching page field, sets
    ''' its properties and records it with __PageInspector_SetTraceData; the trace arrays carry True
    ''' for literal text and False for controls. Container builders call their child builders and
    ''' append the results through IParserAccessor.AddParsedSubObject, so the order of those calls
    ''' is the order the markup renders in. The PasswordStrength extender is linked only by ID
    ''' strings to a "Password" control and to StrengthHelpLabel, so renaming either breaks that
    ''' link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim label As New Label()
        Label1 = label
        ' The style sheet theme skin is applied first, so the explicit ID, Text and Height set
        ' below override whatever the skin supplies for Label.
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label1"
        label.Text = "Password Strength"
        ' 27 pixels equals the 27px height in the PasswordStrengthDiv style, so the caption fills
        ' the row's height.
        label.Height = New Unit(27.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 130378, 87, False})
        Return label
    End Function

    ''' <summary>
    ''' Emits a raw closing div tag after Label1. This text is not checked against any opening tag
    ''' on the server; it follows the same pattern as the compliance row, where
    ''' __BuildControl__control563 opens the div that __BuildControl__control564 closes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control559() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 130465, 24, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPasswordStrengthImage() As Image
        Dim img As New Image()
        MainPasswordStrengthImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "MainPasswordStrengthImage"
        ' The ~ prefix is resolved against the application root when the image renders. This row
        ' starts on pstrength0_l.png, while the compliance image starts on pstrength3_l.png.
        img.ImageUrl = "~/images/pstrength0_l.png"
        ' AbsMiddle lines up the middle of the image with the middle of the surrounding text,
        ' keeping it level with the Label1 caption.
        img.ImageAlign = ImageAlign.AbsMiddle
        DirectCast(img, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 130489, 143, False})
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control560() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 130632, 18, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength() As Global.AjaxControlToolkit.PasswordStrength
        Dim extender As New Global.AjaxControlToolkit.PasswordStrength()
        PasswordStrength = extender
        extender.ApplyStyleSheetSkin(Me)
        extender.ID = "PasswordStrength"
        ' BehaviorID names the client-side behavior instance, so browser script can find it as
        ' "myPSBID" without knowing the server ID's naming-container prefix.
        extender.BehaviorID = "myPSBID"
        extender.DisplayPosition = Global.AjaxControlToolkit.DisplayPosition.BelowLeft
        ' In Text mode the rating is shown as text: PrefixText followed by the description for the
        ' current strength level, styled with that level's class.
        extender.StrengthIndicatorType = Global.AjaxControlToolkit.StrengthIndicatorTypes.Text
        ' Help text from the extender is written into the control with this ID, which is the label
        ' built by __BuildControlStrengthHelpLabel inside StrengthStatusDiv.
        extender.HelpStatusLabelID = "StrengthHelpLabel"
        ' ChrW(160) is the non-breaking space. Ordinary spaces would collapse to one in HTML, but
        ' 23 of these keep 23 character widths of padding in front of the indicator text.
        extender.PrefixText = New String(ChrW(160), 23)
        ' The target is looked up by ID, so a control with ID "Password" must be findable from
        ' this page's naming container when the extender initializes.
        extender.TargetControlID = "Password"
        ' Five CSS classes separated by semicolons, matched by position to the strength levels.
        extender.StrengthStyles = "passwordStrength1;passwordStrength2;passwordStrength3;passwordStrength4;passwordStrength5"
        ' Four semicolons split into five empty entries, one for each of the five StrengthStyles
        ' classes. With Text mode the indicator therefore shows only the PrefixText padding, and
        ' the active class is what makes each level visible.
        extender.TextStrengthDescriptions = ";;;;"
        Me.__PageInspector_SetTraceData(New Object() {extender, Nothing, 130650, 532, False})
        Return extender
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control561() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131182, 14, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the password-strength row in this order: the opening literal, Label1, the closing div
    ''' literal, the strength image, whitespace, the extender, and trailing whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PasswordStrengthDiv = div
        div.ID = "PasswordStrengthDiv"
        ' The style string is rendered exactly as written; the server neither parses nor validates
        ' the CSS.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "height: 27px; width: 270px; z-index: 10; float: left;")
        Dim openLiteral As LiteralControl = __BuildControl__control558()
        Dim strengthLabel As Label
        Dim afterLabel As LiteralControl
        Dim strengthImage As Image
        Dim afterImage As LiteralControl
        Dim strengthExtender As Global.AjaxControlToolkit.PasswordStrength
        Dim closeLiteral As LiteralControl
        ' HtmlGenericControl implements IParserAccessor. Each AddParsedSubObject call appends to
        ' Controls, so the sequence below fixes the render order.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openLiteral)
        strengthLabel = __BuildControlLabel1()
        parser.AddParsedSubObject(strengthLabel)
        afterLabel = __BuildControl__control559()
        parser.AddParsedSubObject(afterLabel)
        strengthImage = __BuildControlMainPasswordStrengthImage()
        parser.AddParsedSubObject(strengthImage)
        afterImage = __BuildControl__control560()
        parser.AddParsedSubObject(afterImage)
        strengthExtender = __BuildControlPasswordStrength()
        parser.AddParsedSubObject(strengthExtender)
        closeLiteral = __BuildControl__control561()
        parser.AddParsedSubObject(closeLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 130199, 1003, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control562() As LiteralControl
        Dim literal As New LiteralControl("            " & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131202, 28, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens a raw 130px-wide caption div. __BuildControl__control564 supplies the matching closing
    ''' tag after Label12, so the two literals have to change together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control563() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 130px; height: 27px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131341, 72, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel12() As Label
        Dim label As New Label()
        Label12 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label12"
        label.Text = "Compliance Strength"
        label.Height = New Unit(27.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 131413, 90, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control564() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131503, 24, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordComplianceStrengthImage() As Image
        Dim img As New Image()
        PasswordComplianceStrengthImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "PasswordComplianceStrengthImage"
        ' The compliance indicator starts on a different image from the strength indicator
        ' (pstrength3 rather than pstrength0).
        img.ImageUrl = "~/images/pstrength3_l.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        DirectCast(img, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        ' The inline float keeps the image on the same line as the preceding caption div, which is
        ' also floated left.
        DirectCast(img, IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 131527, 171, False})
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control565() As LiteralControl
        Dim literal As New LiteralControl("                         " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131698, 39, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the compliance row in this order: the opening caption div literal, Label12, the
    ''' closing literal, the compliance image, and trailing whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordComplianceStrengthDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PasswordComplianceStrengthDiv = div
        div.ID = "PasswordComplianceStrengthDiv"
        ' The 20px right padding spaces this floated box from the next floated element.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "height: 27px; float: left; padding-right: 20px;")
        Dim openLiteral As LiteralControl = __BuildControl__control563()
        Dim complianceLabel As Label
        Dim afterLabel As LiteralControl
        Dim complianceImage As Image
        Dim closeLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openLiteral)
        complianceLabel = __BuildControlLabel12()
        parser.AddParsedSubObject(complianceLabel)
        afterLabel = __BuildControl__control564()
        parser.AddParsedSubObject(afterLabel)
        complianceImage = __BuildControlPasswordComplianceStrengthImage()
        parser.AddParsedSubObject(complianceImage)
        closeLiteral = __BuildControl__control565()
        parser.AddParsedSubObject(closeLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 131230, 513, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control566() As LiteralControl
        Dim literal As New LiteralControl("   " & vbCrLf & "                   " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131743, 38, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control567() As LiteralControl
        ' Opens a raw orange, left-floated div. __BuildControl__control569 closes it right after
        ' the StrengthStatus label, so StrengthStatus sits inside that div.
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""color: #f08500; float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131895, 60, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control568() As LiteralControl
        ' &nbsp; is HTML entity text. Label writes Text without encoding it, so it reaches the
        ' browser as a non-breaking space after the colon.
        Dim literal As New LiteralControl("Strength Status:&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132001, 22, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthStatus() As Label
        Dim label As New Label()
        StrengthStatus = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "StrengthStatus"
        Dim textLiteral As LiteralControl = __BuildControl__control568()
        Dim parser As IParserAccessor = label
        ' When a Label has no child controls, Label.AddParsedSubObject copies a literal child into
        ' Text instead of adding a control. StrengthStatus therefore ends up with Text "Strength
        ' Status:&nbsp;" and an empty Controls collection.
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 131955, 80, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control569() As LiteralControl
        Dim literal As New LiteralControl("</div>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132035, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Created empty; its ID is the HelpStatusLabelID that the PasswordStrength extender writes
    ''' help text into.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthHelpLabel() As Label
        Dim label As New Label()
        StrengthHelpLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "StrengthHelpLabel"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 132041, 61, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control570() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132102, 18, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordLabel() As Label
        Dim label As New Label()
        BadPasswordLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "BadPasswordLabel"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 132120, 60, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control571() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132180, 14, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the status row: the raw status div holding StrengthStatus, then StrengthHelpLabel, a
    ''' line break of whitespace, and BadPasswordLabel, all inside a 630px relatively positioned
    ''' box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthStatusDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        StrengthStatusDiv = div
        div.ID = "StrengthStatusDiv"
        ' The orange color set here is inherited by StrengthHelpLabel and BadPasswordLabel unless
        ' their skins override it; the inner raw div repeats it for the status caption.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "color: #f08500; float: left; position: relative; width: 630px;")
        Dim openLiteral As LiteralControl = __BuildControl__control567()
        Dim statusLabel As Label
        Dim afterStatus As LiteralControl
        Dim helpLabel As Label
        Dim afterHelp As LiteralControl
        Dim badLabel As Label
        Dim closeLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openLiteral)
        statusLabel = __BuildControlStrengthStatus()
        parser.AddParsedSubObject(statusLabel)
        afterStatus = __BuildControl__control569()
        parser.AddParsedSubObject(afterStatus)
        helpLabel = __BuildControlStrengthHelpLabel()
        parser.AddParsedSubObject(helpLabel)
        afterHelp = __BuildControl__control570()
        parser.AddParsedSubObject(afterHelp)
        badLabel = __BuildControlBadPasswordLabel()
        parser.AddParsedSubObject(badLabel)
        closeLiteral = __BuildControl__control571()
        parser.AddParsedSubObject(closeLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 131781, 419, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control572() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132200, 16, True})
        Return literal
    End Function

    ''' <summary>
    ''' Fills the RadAjaxPanel in the order the AddParsedSubObject calls run: the opening literal,
    ''' then the generator, password, confirm and bad-password divs, then the strength, compliance
    ''' and status divs, each followed by its whitespace literal. The locals are declared in a
    ''' different order, which has no effect; only the call sequence decides placement.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        PasswordPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "PasswordPanel"
        Dim openLiteral As LiteralControl = __BuildControl__control532()
        Dim strengthDiv As HtmlGenericControl
        Dim afterStrength As LiteralControl
        Dim complianceDiv As HtmlGenericControl
        Dim afterCompliance As LiteralControl
        Dim statusDiv As HtmlGenericControl
        Dim afterStatus As LiteralControl
        Dim generatorDiv As HtmlGenericControl
        Dim afterGenerator As LiteralControl
        Dim passwordDivControl As HtmlGenericControl
        Dim afterPassword As LiteralControl
        Dim confirmDiv As HtmlGenericControl
        Dim afterConfirm As LiteralControl
        Dim badDiv As HtmlGenericControl
        Dim afterBad As LiteralControl
        ' RadAjaxPanel is a control container, so children are appended through IParserAccessor
        ' exactly as for the plain divs.
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(openLiteral)
        generatorDiv = __BuildControlPasswordGeneratorDiv()
        parser.AddParsedSubObject(generatorDiv)
        afterGenerator = __BuildControl__control536()
        parser.AddParsedSubObject(afterGenerator)
        passwordDivControl = __BuildControlPasswordDiv()
        parser.AddParsedSubObject(passwordDivControl)
        afterPassword = __BuildControl__control548()
        parser.AddParsedSubObject(afterPassword)
        confirmDiv = __BuildControlConfirmPasswordDiv()
        parser.AddParsedSubObject(confirmDiv)
        afterConfirm = __BuildControl__control553()
        parser.AddParsedSubObject(afterConfirm)
        badDiv = __BuildControlBadPasswordDiv()
        parser.AddParsedSubObject(badDiv)
        afterBad = __BuildControl__control557()
        parser.AddParsedSubObject(afterBad)
        ' The three indicator rows are appended after the input divs, so they render below the
        ' password fields. Moving these call pairs earlier would place the indicators above the
        ' inputs.
        strengthDiv = __BuildControlPasswordStrengthDiv()
        parser.AddParsedSubObject(strengthDiv)
        afterStrength = __BuildControl__control562()
        parser.AddParsedSubObject(afterStrength)
        complianceDiv = __BuildControlPasswordComplianceStrengthDiv()
        parser.AddParsedSubObject(complianceDiv)
        afterCompliance = __BuildControl__control566()
        parser.AddParsedSubObject(afterCompliance)
        statusDiv = __BuildControlStrengthStatusDiv()
        parser.AddParsedSubObject(statusDiv)
        afterStatus = __BuildControl__control572()
        parser.AddParsedSubObject(afterStatus)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 125617, 6622, False})
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control573() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132239, 16, True})
        Return literal
    End Function

    ''' <summary>
    ''' An empty, floated divider 610px wide with class "line". It has no children, so only its CSS
    ''' draws anything. Like the other HtmlGenericControl builders, it applies no skin.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlline2() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        line2 = div
        div.ID = "line2"
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "line")
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "float: left; width: 610px; position: relative; margin-top: 10px; margin-bottom: 15px;")
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 132255, 144, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control574() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132399, 16, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control575() As LiteralControl
        ' Opens a fieldset and its legend as raw text. __BuildControl__control578 closes the
        ' legend and then opens a table, row and first cell, leaving those open for the literals
        ' that follow.
        Dim literal As New LiteralControl(vbCrLf & "                " & vbCrLf & "                <fieldset style=""height: 100%; width: 635px;"">" & vbCrLf & "                    <legend class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132459, 126, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage6() As Image
        Dim img As New Image()
        Image6 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image6"
        ' Unlike the strength images, no ImageAlign is set, so the icon uses the default alignment
        ' within the legend.
        img.ImageUrl = "~/images/onetimepasswords.png"
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 132585, 81, False})
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control576() As LiteralControl
        ' Places a non-breaking space between the legend icon and the Label22 title so the two
        ' cannot wrap apart.
        Dim literal As New LiteralControl("&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132666, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control577() As LiteralControl
        Dim literal As New LiteralControl("One-Time Password Authenticator")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132728, 31, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel22() As Label
        Dim label As New Label()
        Label22 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label22"
        ' Font returns the label's own FontInfo object, so setting Size on this local changes the
        ' label itself.
        Dim font As FontInfo = label.Font
        Dim textLiteral As LiteralControl
        Dim parser As IParserAccessor
        Dim sizeUnit As New Unit(16.0R, UnitType.Pixel)
        ' Wrapping a 16px Unit in FontUnit gives an absolute pixel size instead of a named size
        ' such as Medium.
        Dim fontSize As New FontUnit(sizeUnit)
        font.Size = fontSize
        textLiteral = __BuildControl__control577()
        parser = label
        ' Because the label has no child controls, the literal becomes Text, so the title reads
        ' "One-Time Password Authenticator".
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 132672, 99, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control578() As LiteralControl
        Dim literal As New LiteralControl("</legend>" & vbCrLf & vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""width: 635px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""width: 140px; height: 30px;"">  " & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132771, 225, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control579() As LiteralControl
        Dim literal As New LiteralControl("Issuer")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133049, 6, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel19() As Label
        Dim label As New Label()
        Label19 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label19"
        ' Text is set here, but the literal added below is folded into Text by
        ' Label.AddParsedSubObject and replaces it. The literal's value is the one that renders,
        ' so editing only this line has no effect on the output.
        label.Text = "Issuer"
        Dim textLiteral As LiteralControl = __BuildControl__control579()
        Dim parser As IParserAccessor = label
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 132996, 71, False})
        Return label
    End Function

End Class
End Namespace
