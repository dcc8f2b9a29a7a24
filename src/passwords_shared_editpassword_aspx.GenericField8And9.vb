Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Select() As Global.Telerik.Web.UI.RadComboBox
        Dim result As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        GenericField8Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        Dim widthTarget As Global.Telerik.Web.UI.RadComboBox = ctrl
        Dim unitValue As Unit = New Unit(414.0, UnitType.Pixel)
        widthTarget.Width = unitValue
        Dim heightTarget As Global.Telerik.Web.UI.RadComboBox = ctrl
        unitValue = New Unit(220.0, UnitType.Pixel)
        heightTarget.MaxHeight = unitValue
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 111950
        traceData(3) = 455
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112405
        traceData(3) = 30
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8SelectDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField8SelectDiv = ctrl
        ctrl.ID = "GenericField8SelectDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control454()
        Dim childControl As Global.Telerik.Web.UI.RadComboBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField8Select()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control455()
        parser.AddParsedSubObject(closingLiteral)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 111868
        traceData(3) = 573
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control456() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112441
        traceData(3) = 90
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control457() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112578
        traceData(3) = 34
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Radio() As RadioButtonList
        Dim result As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        GenericField8Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Radio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.RepeatLayout = RepeatLayout.Flow
        Dim widthTarget As RadioButtonList = ctrl
        Dim unitValue As Unit = New Unit(410.0, UnitType.Pixel)
        widthTarget.Width = unitValue
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112612
        traceData(3) = 177
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control458() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112789
        traceData(3) = 30
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8RadioDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField8RadioDiv = ctrl
        ctrl.ID = "GenericField8RadioDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control457()
        Dim childControl As RadioButtonList
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField8Radio()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control458()
        parser.AddParsedSubObject(closingLiteral)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112531
        traceData(3) = 294
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control459() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112825
        traceData(3) = 88
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control460() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112981
        traceData(3) = 34
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control461(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField8DateDateInput"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim result As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker = New Global.Telerik.Web.UI.RadDatePicker()
        GenericField8Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Date"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        Dim widthTarget As Global.Telerik.Web.UI.RadDatePicker = ctrl
        Dim unitValue As Unit = New Unit(440.0, UnitType.Pixel)
        widthTarget.Width = unitValue
        ctrl.Skin = "Metro"
        __BuildControl__control461(ctrl.DateInput)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113015
        traceData(3) = 286
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control462() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113301
        traceData(3) = 30
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8DateDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField8DateDiv = ctrl
        ctrl.ID = "GenericField8DateDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control460()
        Dim childControl As Global.Telerik.Web.UI.RadDatePicker
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField8Date()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control462()
        parser.AddParsedSubObject(closingLiteral)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 112913
        traceData(3) = 424
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control463() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113337
        traceData(3) = 98
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Div() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField8Div = ctrl
        ctrl.ID = "GenericField8Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control439()
        Dim literal453 As LiteralControl
        Dim selectDiv As HtmlGenericControl
        Dim literal456 As LiteralControl
        Dim radioDiv As HtmlGenericControl
        Dim literal459 As LiteralControl
        Dim dateDiv As HtmlGenericControl
        Dim literal463 As LiteralControl
        Dim fieldLabel As Label
        Dim requiredSpan As HtmlGenericControl
        Dim literal441 As LiteralControl
        Dim textDiv As HtmlGenericControl
        Dim literal444 As LiteralControl
        Dim freeTextDiv As HtmlGenericControl
        Dim literal447 As LiteralControl
        Dim passwordDiv As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        fieldLabel = __BuildControlGenericField8Label()
        parser.AddParsedSubObject(fieldLabel)
        requiredSpan = __BuildControlGenericField8_Required()
        parser.AddParsedSubObject(requiredSpan)
        literal441 = __BuildControl__control441()
        parser.AddParsedSubObject(literal441)
        textDiv = __BuildControlGenericField8TextDiv()
        parser.AddParsedSubObject(textDiv)
        literal444 = __BuildControl__control444()
        parser.AddParsedSubObject(literal444)
        freeTextDiv = __BuildControlGenericField8FreeTextDiv()
        parser.AddParsedSubObject(freeTextDiv)
        literal447 = __BuildControl__control447()
        parser.AddParsedSubObject(literal447)
        passwordDiv = __BuildControlGenericField8PasswordDiv()
        parser.AddParsedSubObject(passwordDiv)
        literal453 = __BuildControl__control453()
        parser.AddParsedSubObject(literal453)
        selectDiv = __BuildControlGenericField8SelectDiv()
        parser.AddParsedSubObject(selectDiv)
        literal456 = __BuildControl__control456()
        parser.AddParsedSubObject(literal456)
        radioDiv = __BuildControlGenericField8RadioDiv()
        parser.AddParsedSubObject(radioDiv)
        literal459 = __BuildControl__control459()
        parser.AddParsedSubObject(literal459)
        dateDiv = __BuildControlGenericField8DateDiv()
        parser.AddParsedSubObject(dateDiv)
        literal463 = __BuildControl__control463()
        parser.AddParsedSubObject(literal463)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 108341
        traceData(3) = 5100
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control464() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113441
        traceData(3) = 16
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control465() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113528
        traceData(3) = 272
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Label() As Label
        Dim result As Label
        Dim ctrl As Label = New Label()
        GenericField9Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Label"
        ctrl.Text = "Generic Field 9"
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113800
        traceData(3) = 85
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control466() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("*")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113956
        traceData(3) = 1
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Required() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        GenericField9_Required = ctrl
        ctrl.ID = "GenericField9_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim markerLiteral As LiteralControl = __BuildControl__control466()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(markerLiteral)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113885
        traceData(3) = 79
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control467() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 113964
        traceData(3) = 175
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control468() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114185
        traceData(3) = 34
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9"
        Dim widthTarget As TextBox = ctrl
        Dim unitValue As Unit = New Unit(410.0, UnitType.Pixel)
        widthTarget.Width = unitValue
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114219
        traceData(3) = 75
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114294
        traceData(3) = 30
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9TextDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField9TextDiv = ctrl
        ctrl.ID = "GenericField9TextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control468()
        Dim childControl As TextBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField9()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control469()
        parser.AddParsedSubObject(closingLiteral)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114139
        traceData(3) = 191
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114330
        traceData(3) = 86
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control471() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114466
        traceData(3) = 34
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FreeText() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField9FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FreeText"
        Dim widthTarget As TextBox = ctrl
        Dim unitValue As Unit = New Unit(408.0, UnitType.Pixel)
        widthTarget.Width = unitValue
        Dim heightTarget As TextBox = ctrl
        unitValue = New Unit(75.0, UnitType.Pixel)
        heightTarget.Height = unitValue
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114500
        traceData(3) = 127
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control472() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114627
        traceData(3) = 30
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FreeTextDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField9FreeTextDiv = ctrl
        ctrl.ID = "GenericField9FreeTextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control471()
        Dim childControl As TextBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        childControl = __BuildControlGenericField9FreeText()
        parser.AddParsedSubObject(childControl)
        closingLiteral = __BuildControl__control472()
        parser.AddParsedSubObject(closingLiteral)
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114416
        traceData(3) = 247
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control473() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114663
        traceData(3) = 85
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 114798
        traceData(3) = 240
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Password() As TextBox
        Dim result As TextBox
        Dim ctrl As TextBox = New TextBox()
        GenericField9Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Password"
        Dim widthTarget As TextBox = ctrl
        Dim unitValue As Unit = New Unit(410.0, UnitType.Pixel)
        widthTarget.Width = unitValue
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 115038
        traceData(3) = 171
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control475() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 115209
        traceData(3) = 372
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard11() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        CopyClipboard11 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard11"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField9Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Dim page As passwords_shared_editpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 115581
        traceData(3) = 245
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

End Class
End Namespace
