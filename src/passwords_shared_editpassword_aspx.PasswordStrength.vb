Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim result As Label
        Dim label As New Label()
        Label1 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label1"
        label.Text = "Password Strength"
        label.Height = New Unit(27.0R, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 130378
        traceData(3) = 87
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = label
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control559() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 130465
        traceData(3) = 24
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPasswordStrengthImage() As Image
        Dim result As Image
        Dim img As New Image()
        MainPasswordStrengthImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "MainPasswordStrengthImage"
        img.ImageUrl = "~/images/pstrength0_l.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        DirectCast(img, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        Dim traceData(4) As Object
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 130489
        traceData(3) = 143
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = img
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control560() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 130632
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength() As Global.AjaxControlToolkit.PasswordStrength
        Dim result As Global.AjaxControlToolkit.PasswordStrength
        Dim extender As New Global.AjaxControlToolkit.PasswordStrength()
        PasswordStrength = extender
        extender.ApplyStyleSheetSkin(Me)
        extender.ID = "PasswordStrength"
        extender.BehaviorID = "myPSBID"
        extender.DisplayPosition = Global.AjaxControlToolkit.DisplayPosition.BelowLeft
        extender.StrengthIndicatorType = Global.AjaxControlToolkit.StrengthIndicatorTypes.Text
        extender.HelpStatusLabelID = "StrengthHelpLabel"
        extender.PrefixText = New String(ChrW(160), 23)
        extender.TargetControlID = "Password"
        extender.StrengthStyles = "passwordStrength1;passwordStrength2;passwordStrength3;passwordStrength4;passwordStrength5"
        extender.TextStrengthDescriptions = ";;;;"
        Dim traceData(4) As Object
        traceData(0) = extender
        traceData(1) = Nothing
        traceData(2) = 130650
        traceData(3) = 532
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = extender
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control561() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 131182
        traceData(3) = 14
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PasswordStrengthDiv = div
        div.ID = "PasswordStrengthDiv"
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "height: 27px; width: 270px; z-index: 10; float: left;")
        Dim openLiteral As LiteralControl = __BuildControl__control558()
        Dim strengthLabel As Label
        Dim afterLabel As LiteralControl
        Dim strengthImage As Image
        Dim afterImage As LiteralControl
        Dim strengthExtender As Global.AjaxControlToolkit.PasswordStrength
        Dim closeLiteral As LiteralControl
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
        Dim traceData(4) As Object
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 130199
        traceData(3) = 1003
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control562() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("            " & vbCrLf & vbCrLf & "            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 131202
        traceData(3) = 28
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control563() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 130px; height: 27px;"">")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 131341
        traceData(3) = 72
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel12() As Label
        Dim result As Label
        Dim label As New Label()
        Label12 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label12"
        label.Text = "Compliance Strength"
        label.Height = New Unit(27.0R, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 131413
        traceData(3) = 90
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = label
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control564() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 131503
        traceData(3) = 24
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordComplianceStrengthImage() As Image
        Dim result As Image
        Dim img As New Image()
        PasswordComplianceStrengthImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "PasswordComplianceStrengthImage"
        img.ImageUrl = "~/images/pstrength3_l.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        DirectCast(img, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        DirectCast(img, IAttributeAccessor).SetAttribute("style", "float: left;")
        Dim traceData(4) As Object
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 131527
        traceData(3) = 171
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = img
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control565() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("                         " & vbCrLf & "            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 131698
        traceData(3) = 39
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordComplianceStrengthDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PasswordComplianceStrengthDiv = div
        div.ID = "PasswordComplianceStrengthDiv"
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
        Dim traceData(4) As Object
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 131230
        traceData(3) = 513
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control566() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("   " & vbCrLf & "                   " & vbCrLf & "            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 131743
        traceData(3) = 38
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control567() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""color: #f08500; float: left;"">")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 131895
        traceData(3) = 60
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control568() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("Strength Status:&nbsp;")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132001
        traceData(3) = 22
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthStatus() As Label
        Dim result As Label
        Dim label As New Label()
        StrengthStatus = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "StrengthStatus"
        Dim textLiteral As LiteralControl = __BuildControl__control568()
        Dim parser As IParserAccessor = label
        parser.AddParsedSubObject(textLiteral)
        Dim traceData(4) As Object
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 131955
        traceData(3) = 80
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = label
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control569() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("</div>")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132035
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthHelpLabel() As Label
        Dim result As Label
        Dim label As New Label()
        StrengthHelpLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "StrengthHelpLabel"
        Dim traceData(4) As Object
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 132041
        traceData(3) = 61
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = label
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control570() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132102
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordLabel() As Label
        Dim result As Label
        Dim label As New Label()
        BadPasswordLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "BadPasswordLabel"
        Dim traceData(4) As Object
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 132120
        traceData(3) = 60
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = label
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control571() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132180
        traceData(3) = 14
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthStatusDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        StrengthStatusDiv = div
        div.ID = "StrengthStatusDiv"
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
        Dim traceData(4) As Object
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 131781
        traceData(3) = 419
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control572() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132200
        traceData(3) = 16
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim result As Global.Telerik.Web.UI.RadAjaxPanel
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
        Dim traceData(4) As Object
        traceData(0) = panel
        traceData(1) = Nothing
        traceData(2) = 125617
        traceData(3) = 6622
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = panel
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control573() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132239
        traceData(3) = 16
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlline2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        line2 = div
        div.ID = "line2"
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "line")
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "float: left; width: 610px; position: relative; margin-top: 10px; margin-bottom: 15px;")
        Dim traceData(4) As Object
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 132255
        traceData(3) = 144
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control574() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132399
        traceData(3) = 16
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control575() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                " & vbCrLf & "                <fieldset style=""height: 100%; width: 635px;"">" & vbCrLf & "                    <legend class=""title"">")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132459
        traceData(3) = 126
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage6() As Image
        Dim result As Image
        Dim img As New Image()
        Image6 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image6"
        img.ImageUrl = "~/images/onetimepasswords.png"
        Dim traceData(4) As Object
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 132585
        traceData(3) = 81
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = img
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control576() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("&nbsp;")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132666
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control577() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("One-Time Password Authenticator")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132728
        traceData(3) = 31
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel22() As Label
        Dim result As Label
        Dim label As New Label()
        Label22 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label22"
        Dim font As FontInfo = label.Font
        Dim textLiteral As LiteralControl
        Dim parser As IParserAccessor
        Dim sizeUnit As New Unit(16.0R, UnitType.Pixel)
        Dim fontSize As New FontUnit(sizeUnit)
        font.Size = fontSize
        textLiteral = __BuildControl__control577()
        parser = label
        parser.AddParsedSubObject(textLiteral)
        Dim traceData(4) As Object
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 132672
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = label
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control578() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("</legend>" & vbCrLf & vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""width: 635px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""width: 140px; height: 30px;"">  " & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132771
        traceData(3) = 225
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control579() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("Issuer")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 133049
        traceData(3) = 6
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel19() As Label
        Dim result As Label
        Dim label As New Label()
        Label19 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label19"
        label.Text = "Issuer"
        Dim textLiteral As LiteralControl = __BuildControl__control579()
        Dim parser As IParserAccessor = label
        parser.AddParsedSubObject(textLiteral)
        Dim traceData(4) As Object
        traceData(0) = label
        traceData(1) = Nothing
        traceData(2) = 132996
        traceData(3) = 71
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = label
        Return result
    End Function

End Class
End Namespace
