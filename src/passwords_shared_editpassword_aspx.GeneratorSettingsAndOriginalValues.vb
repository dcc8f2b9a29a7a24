Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the hidden text box for the word separator setting. It creates the control, stores it
    ''' in the page member, skins it, names it, styles it and hides it, then returns it so the
    ''' caller can place it in the control tree. Every builder below follows this same order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_SeparateWordsWith() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        ' The member is assigned before any property is set, but it points at the same instance,
        ' so code that reads PG_SeparateWordsWith later sees every setting made below.
        Me.PG_SeparateWordsWith = __ctrl
        ' The skin is applied before the explicit settings, so the Width and Visible assigned next
        ' override anything the skin supplies. Moving this call below them would let the skin win
        ' instead.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is the name the control uses in rendered markup, posted data and view state.
        ' Renaming it here without changing every other reference to it would break the match
        ' between a request and this control.
        __ctrl.ID = "PG_SeparateWordsWith"
        ' A Unit of 250.0 with UnitType.Pixel renders as a 250px width in the element's style. It
        ' only matters if the control is later made visible.
        __ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ' With Visible set to False the control writes no markup at all, so the browser never
        ' shows it and never posts a value for it. Only server code can read or change it while it
        ' stays hidden.
        __ctrl.Visible = False
        ' Passes the new control to __PageInspector_SetTraceData with Nothing, two fixed integers
        ' and a flag. The flag is False here and in every other builder that makes a TextBox or
        ' CheckBox, and True in every builder that makes a LiteralControl.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176812, 96, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control899() As LiteralControl
        Dim __ctrl As LiteralControl
        ' A line break followed by four spaces, written verbatim between neighbouring controls. It
        ' changes only the whitespace of the page source, and it is still emitted when both
        ' neighbours are hidden and render nothing.
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176908, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the hidden text box for the characters to exclude, using the same create, skin, name,
    ''' size and hide order as the separator box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_ExcludeChars() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.PG_ExcludeChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PG_ExcludeChars"
        ' Shares the 250px width with the other hidden text boxes in the settings group.
        __ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176914, 91, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control900() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177005, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a hidden check box for the pattern option. It has no width, and its Checked state can
    ''' only come from server code because the box never reaches the browser while Visible is False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_GeneratePattern() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.PG_GeneratePattern = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PG_GeneratePattern"
        ' Because the check box renders nothing while hidden, no posted value can change its state
        ' on postback.
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177011, 71, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control901() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177082, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the hidden text box that holds the pattern text. Its content is plain text, and this
    ''' builder applies no validation or format.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_Pattern() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.PG_Pattern = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PG_Pattern"
        __ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177088, 86, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control902() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177174, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a hidden text box named ResetTaskCount. Its value is text like any TextBox, so code
    ''' that treats it as a number has to convert it itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlResetTaskCount() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.ResetTaskCount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ResetTaskCount"
        __ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        __ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177180, 90, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control903() As LiteralControl
        Dim __ctrl As LiteralControl
        ' This literal puts an HTML comment into the page output, so the comment appears in the
        ' source sent to the browser. The hidden fields below it are built the same way to hold
        ' values for later comparison.
        __ctrl = New LiteralControl(vbCrLf & "     <!-- Set the Original Hidden Fields so we can determine if we actually need to update the password in the database -->" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177270, 131, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first of the Original fields, which carry a value alongside the editable one so
    ''' the two can be compared on postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalTitle() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        ' The member reference lets server code write the starting value in and read the posted
        ' value back.
        Me.OriginalTitle = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalTitle"
        ' This style attribute goes into the control's attribute collection and is rendered as-is.
        ' Unlike Visible set to False, the control still writes its input element, so the browser
        ' sends its value back with the form and the server can read it after postback. The value
        ' is hidden only by CSS, so it is still present in the page markup.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177401, 84, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control904() As LiteralControl
        Dim __ctrl As LiteralControl
        ' Five spaces, a line break and four spaces. Like the other literals, this is layout
        ' whitespace only.
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177485, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the original user name field, hidden by CSS in the same way as OriginalTitle.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalUserName() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalUserName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalUserName"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177496, 87, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control905() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177583, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the original description field. Multi-line text is still kept in a single-line
    ''' TextBox here, because no TextMode is set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalDescription() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalDescription = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalDescription"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177594, 90, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control906() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177684, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the original account type field. The ID travels as text, so any comparison with a
    ''' numeric value depends on how the reading code converts it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalAccountTypeID() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalAccountTypeID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalAccountTypeID"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177695, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control907() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("  " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177787, 8, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the original notes field, which is hidden by CSS and posted back like the other
    ''' Original fields.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalNotes() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalNotes = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalNotes"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177795, 84, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control908() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177879, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the original URL field. Its content is stored and posted back as plain text with no
    ''' URL checking in the control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalURL() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalURL"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177885, 82, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control909() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("  " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177967, 8, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the original password field. Like its siblings, it renders an input element hidden
    ''' only by CSS, and its value is posted back with the form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalPassword() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalPassword = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalPassword"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177975, 87, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control910() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178062, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the original expiry date field. The date travels as whatever text server code put
    ''' into it, and the TextBox itself does no date parsing or validation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalExpiryDate() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalExpiryDate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalExpiryDate"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178073, 89, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control911() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178162, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a CSS-hidden check box for the original export flag. A browser sends nothing for an
    ''' unchecked box, and the CheckBox reads a missing value on postback as unchecked, so both
    ''' states survive the round trip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalAllowExport() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.OriginalAllowExport = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalAllowExport"
        ' The style attribute hides the box but keeps it in the markup, which is what lets its
        ' state be posted back. Setting Visible to False instead would stop that.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178168, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control912() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178260, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the original reset flag check box, with the same CSS hiding and the same checked or
    ''' unchecked postback behaviour as OriginalAllowExport.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalPasswordResetEnabled() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.OriginalPasswordResetEnabled = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalPasswordResetEnabled"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178266, 101, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control913() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178367, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first of eight numbered generic Original fields. The eight builders are identical
    ''' apart from the member and the ID, so adding another one also needs its own page member.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField1() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalGenericField1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The numbered ID must match the numbered member. Swapping two numbers would make each
        ' field compare against the wrong value.
        __ctrl.ID = "OriginalGenericField1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178373, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control914() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178465, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the second generic original field, configured exactly like the first.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField2() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalGenericField2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalGenericField2"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178476, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control915() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178568, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the third generic original field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField3() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalGenericField3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalGenericField3"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178579, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control916() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178671, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the fourth generic original field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField4() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalGenericField4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalGenericField4"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178682, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control917() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178774, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the fifth generic original field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField5() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalGenericField5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalGenericField5"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178785, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control918() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178877, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the sixth generic original field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField6() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalGenericField6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalGenericField6"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178888, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control919() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178980, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the seventh generic original field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField7() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalGenericField7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalGenericField7"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178991, 92, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control920() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179083, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the eighth and last generic original field. Like the others, it is CSS-hidden so that
    ''' its value goes to the browser and comes back with the form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField8() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.OriginalGenericField8 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OriginalGenericField8"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179094, 92, False})
        Return __ctrl
    End Function

End Class
End Namespace
