Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the caption for the URL row. The new Label is stored in the page's Label16 field
    ''' first, so the page keeps a reference to the same instance that __BuildControlURLDiv adds to
    ''' its children. ApplyStyleSheetSkin(Me) runs before ID and Text are set, so any skin values
    ''' from the page's style sheet theme are applied first and the explicit values below override
    ''' them. DebuggerNonUserCode makes the debugger step over this builder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel16() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label16 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label16"
        __ctrl.Text = "URL"
        ' The finished control goes to __PageInspector_SetTraceData just before it is returned, as
        ' in each builder here that returns a control.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123809, 62, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a new LiteralControl holding a single asterisk. It has no ID and no page field, so
    ''' it can be reached only through the Controls collection of the span that
    ''' __BuildControlURL_Required puts it in.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control518() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123932, 1, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the URL row's required-field marker as a server-side span rather than plain markup,
    ''' so the page can reach it through the URL_Required field. Its only child is the asterisk from
    ''' __BuildControl__control518, appended through IParserAccessor the same way parsed markup
    ''' content is.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.URL_Required = __ctrl
        __ctrl.ID = "URL_Required"
        ' SetAttribute writes the class straight into the rendered tag. The asterisk's look
        ' therefore comes from whatever the requiredField class defines.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control518())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123871, 69, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The markup literals here carry unbalanced tags. This one starts with &lt;/div&gt; and then
    ''' opens a float-left div, which the literal from __BuildControl__control520 closes after the
    ''' text box. The children of URLDiv must therefore keep their order, or the rendered HTML no
    ''' longer nests.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control519() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123940, 50, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the URL text box, kept in the URL field and skinned before its own width and length
    ''' are set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.URL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URL"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength is rendered as the input's maxlength attribute, so the browser stops typing at
        ' 1000 characters. It does not shorten a value that reaches the server by other means.
        __ctrl.MaxLength = 1000
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123990, 82, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control520() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124072, 24, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the icon button that follows the URL box. The LaunchURLImage field gives the page
    ''' access to it and its click.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLaunchURLImage() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton = New Global.System.Web.UI.WebControls.ImageButton()
        Me.LaunchURLImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With CausesValidation False, a click posts back without running the page's validators.
        ' The postback therefore still happens while other fields on the form are invalid.
        __ctrl.CausesValidation = False
        ' This path starts with "/" rather than "~/", so it is used from the site root as written.
        ' DisabledExpiryDateImage uses "~/", which is resolved against the application root. Under
        ' a virtual directory the two point to different folders.
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124096, 204, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control521() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124300, 14, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the URL row as a 30px-high div. In order, its children are the content from
    ''' __BuildControl__control517, the "URL" label, the asterisk span, the literal that switches to
    ''' the input column, the text box, the closing literal, the launch icon and trailing
    ''' whitespace. Each child is built at the moment it is added, so fields such as URL and
    ''' LaunchURLImage are assigned as a side effect of this call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.URLDiv = __ctrl
        __ctrl.ID = "URLDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control517())
        __parser.AddParsedSubObject(Me.__BuildControlLabel16())
        __parser.AddParsedSubObject(Me.__BuildControlURL_Required())
        __parser.AddParsedSubObject(Me.__BuildControl__control519())
        __parser.AddParsedSubObject(Me.__BuildControlURL())
        __parser.AddParsedSubObject(Me.__BuildControl__control520())
        __parser.AddParsedSubObject(Me.__BuildControlLaunchURLImage())
        __parser.AddParsedSubObject(Me.__BuildControl__control521())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123697, 623, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control522() As Global.System.Web.UI.LiteralControl
        ' Only line breaks and indentation between the URL row and the expiry row.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124320, 16, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the 140px label column of the expiry row. The first tag of the literal from
    ''' __BuildControl__control525 closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control523() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124397, 58, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption "Expiry Date", kept in Label18. Like the other labels, it is skinned before its text
    ''' is set, so the text here wins over a skin value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel18() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label18 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label18"
        __ctrl.Text = "Expiry Date"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124455, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control524() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124593, 1, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Required marker for the expiry date, built the same way as URL_Required: a span with class
    ''' requiredField around the asterisk from __BuildControl__control524.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.ExpiryDate_Required = __ctrl
        __ctrl.ID = "ExpiryDate_Required"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control524())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124525, 76, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the label column and opens a 440px column for the date picker. The picker is also
    ''' given a width of 440 pixels, so it fills that column exactly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control525() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div style=""float: left; width: 440px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124601, 64, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Configures the picker's existing date input rather than creating one. It receives the
    ''' instance exposed by RadDatePicker.DateInput and only gives it the ID DateInput1, so it can
    ''' run only after the picker has been constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control526(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "DateInput1"
    End Sub

    ''' <summary>
    ''' Builds the expiry date picker, kept in Raddatepicker1. ApplyStyleSheetSkin runs before Skin
    ''' is set to Metro, so the explicit Metro skin overrides any Skin value coming from the theme.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRaddatepicker1() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker = New Global.Telerik.Web.UI.RadDatePicker()
        Me.Raddatepicker1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Raddatepicker1"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        ' The DateInput is reached through the picker, so it is configured here and is not added
        ' as a separate child of ExpiryDateDiv.
        Me.__BuildControl__control526(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124665, 255, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the picker column and opens a right-floated div with a 40px right margin for the
    ''' disabled-field icon. The literal from __BuildControl__control528 closes that div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control527() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "                <div style=""float: right; margin-right: 40px;"">" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124920, 111, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the info icon for a locked expiry date, kept in DisabledExpiryDateImage so the page
    ''' can switch it on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDisabledExpiryDateImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.DisabledExpiryDateImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DisabledExpiryDateImage"
        __ctrl.ImageUrl = "~/images/viewguide.png"
        ' The icon starts hidden. A server control with Visible False renders no markup at all, so
        ' neither the icon nor its tooltip reaches the browser until Visible is set to True.
        __ctrl.Visible = False
        __ctrl.ToolTip = "The Password List Administrator has disabled editing this field for non administrative users"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125031, 235, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control528() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                </div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125266, 39, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the expiry row with the same pattern as URLDiv. It is a 30px div whose children
    ''' alternate between markup literals and server controls: label column, caption, asterisk,
    ''' picker column, picker, right column, hidden icon and closing markup. The picker's DateInput
    ''' is configured inside __BuildControlRaddatepicker1, not here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ExpiryDateDiv = __ctrl
        __ctrl.ID = "ExpiryDateDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control523())
        __parser.AddParsedSubObject(Me.__BuildControlLabel18())
        __parser.AddParsedSubObject(Me.__BuildControlExpiryDate_Required())
        __parser.AddParsedSubObject(Me.__BuildControl__control525())
        __parser.AddParsedSubObject(Me.__BuildControlRaddatepicker1())
        __parser.AddParsedSubObject(Me.__BuildControl__control527())
        __parser.AddParsedSubObject(Me.__BuildControlDisabledExpiryDateImage())
        __parser.AddParsedSubObject(Me.__BuildControl__control528())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124336, 975, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control529() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125311, 14, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A hidden, empty div kept in ExpiryDateUpdateLabel. It gets no children here, and nothing
    ''' from it renders until Visible is set to True. The inline style gives any content it later
    ''' receives a red colour (#CC0033) and 10px of space below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateUpdateLabel() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ExpiryDateUpdateLabel = __ctrl
        __ctrl.ID = "ExpiryDateUpdateLabel"
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: #CC0033; padding-bottom: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125325, 115, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control530() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "           ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125440, 31, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Horizontal separator between the expiry row and the generator row. It is a childless div
    ''' with class line, fixed at 610px, with a 5px top margin and 5px bottom padding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlline1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.line1 = __ctrl
        __ctrl.ID = "line1"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "line")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 610px; position: relative; margin-top: 5px; padding-bottom: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125471, 130, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control531() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125601, 16, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control532() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125673, 17, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the 140px label column of the generator row. The &lt;/div&gt; at the start of the
    ''' literal from __BuildControl__control534 closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control533() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125758, 58, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel11() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label11"
        __ctrl.Text = "Password Generator"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125816, 77, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the label column and opens the float-left column that holds the combo box. The
    ''' literal from __BuildControl__control535 closes that column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control534() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125893, 72, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the generator selector, kept in PasswordGeneratorComboBox. No items are added here,
    ''' so its list stays empty unless the page fills it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.PasswordGeneratorComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordGeneratorComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack makes each change of selection post the form back at once. CausesValidation
        ' False lets that postback skip the page's validators, so changing the selection still
        ' works while other fields are invalid.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        ' Caps the open drop-down at 220 pixels; longer lists scroll inside it instead of growing.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125965, 266, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control535() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126231, 38, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the generator row. It is a 27px div, 3px lower than the URL and expiry rows,
    ''' holding in order the label column, caption, combo column, combo box and closing markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordGeneratorDiv = __ctrl
        __ctrl.ID = "PasswordGeneratorDiv"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 27px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control533())
        __parser.AddParsedSubObject(Me.__BuildControlLabel11())
        __parser.AddParsedSubObject(Me.__BuildControl__control534())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordGeneratorComboBox())
        __parser.AddParsedSubObject(Me.__BuildControl__control535())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125690, 585, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control536() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126275, 16, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control537() As Global.System.Web.UI.LiteralControl
        ' Opens a 695px table with zero padding, spacing and border, then a row and a 140px first
        ' cell for the password caption. None of these tags is closed here, so markup added after
        ' this literal must close them in order.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""width: 695px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126350, 190, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption "Password", kept in Label17. It sits in a table cell rather than in a floated div
    ''' like the captions of the rows above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel17() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label17 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label17"
        __ctrl.Text = "Password"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126540, 67, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control538() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126673, 1, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Required marker for the password, the third span built the same way: class requiredField
    ''' around the asterisk from __BuildControl__control538.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.Password_Required = __ctrl
        __ctrl.ID = "Password_Required"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control538())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126607, 74, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the 140px caption cell and opens a 410px cell, the same width as the URL text box.
    ''' The cell stays open for whatever is added after this literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control539() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 410px;"">" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126681, 101, True})
        Return __ctrl
    End Function

End Class
End Namespace
