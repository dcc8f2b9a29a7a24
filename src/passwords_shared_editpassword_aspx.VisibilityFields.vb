Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control921() As LiteralControl
        ' Each whitespace literal is rendered verbatim between neighbouring controls, so editing
        ' its text changes only the spacing of the emitted HTML, never which controls appear or
        ' their order.
        Dim ctrl As LiteralControl = New LiteralControl("     " & vbCrLf & "    ")
        ' Every builder here passes the same argument shape to the trace call: the new control,
        ' Nothing, two integers and a flag that is True for whitespace literals and False for the
        ' other controls.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179186, 11, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the OriginalGenericField9 text box, which stays in the rendered HTML but is hidden
    ''' client-side by an inline style, so the browser still holds it and its value still posts back
    ''' with the form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField9() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ' The field is assigned before the control is configured, so the field and the returned
        ' object are the same instance and page code sees the ID and style set below.
        Me.OriginalGenericField9 = ctrl
        ' The skin is applied before any explicit property is set, so the values assigned
        ' afterwards override anything the page's style sheet theme supplies; moving this call
        ' later would let the skin overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OriginalGenericField9"
        ' Writing the style through IAttributeAccessor adds a raw attribute that is emitted as-is
        ' in the tag; it hides the element only in the browser, unlike Visible = False, which
        ' stops rendering altogether.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179197, 92, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control922() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("     " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179289, 11, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOriginalGenericField10() As TextBox
        ' Same steps as OriginalGenericField9: create, store in its field, skin, set ID, hide by
        ' inline style, so this box also renders and posts back while unseen.
        Dim ctrl As TextBox = New TextBox()
        Me.OriginalGenericField10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OriginalGenericField10"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179300, 93, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control923() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("   " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179393, 9, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a plain HTML hidden input rather than a web control, so no skin is applied; its value
    ''' travels to the browser and returns on postback, where page code can read it through the
    ''' bottomPositionDivx field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbottomPositionDivx() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.bottomPositionDivx = ctrl
        ctrl.ID = "bottomPositionDivx"
        ' The type attribute is written explicitly as hidden on the element's attribute
        ' collection, so the rendered tag carries type="hidden".
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179402, 62, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control924() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179464, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the BadPasswords text box, hidden by inline style but still rendered and posted back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswords() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.BadPasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswords"
        ' Width is set after the skin, so a 250-pixel width always wins over any skin width;
        ' because of the display style below, the width has no visible effect while the element
        ' stays hidden.
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179470, 95, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control925() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("  " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179565, 8, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordFound() As TextBox
        ' BadPasswordFound follows the BadPasswords steps exactly, including the 250-pixel width
        ' and the display style, so both render as hidden inputs whose values survive a round
        ' trip.
        Dim ctrl As TextBox = New TextBox()
        Me.BadPasswordFound = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordFound"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179573, 99, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control926() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179672, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkID() As TextBox
        ' LinkID is built like the other 250-pixel hidden text boxes; since it renders, any value
        ' it holds reaches the browser and comes back on postback.
        Dim ctrl As TextBox = New TextBox()
        Me.LinkID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkID"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179678, 89, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control927() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("   " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179767, 9, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordVisible() As TextBox
        ' PasswordVisible is another rendered-but-hidden 250-pixel text box, so its content is
        ' present in the page markup even though nothing shows on screen.
        Dim ctrl As TextBox = New TextBox()
        Me.PasswordVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordVisible"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179776, 98, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control928() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179874, 7, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserNameVisible() As TextBox
        ' UserNameVisible repeats the same steps; its value is also in the markup and posts back
        ' like the fields above.
        Dim ctrl As TextBox = New TextBox()
        Me.UserNameVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserNameVisible"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179881, 98, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control929() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179979, 7, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthVisible() As TextBox
        ' PasswordStrengthVisible completes the run of 250-pixel hidden text boxes; the ID string
        ' set below is what the control is known by in the page.
        Dim ctrl As TextBox = New TextBox()
        Me.PasswordStrengthVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthVisible"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179986, 106, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control930() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180092, 6, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the first of ten check boxes, GenericField1_Visible through GenericField10_Visible,
    ''' each stored in its own field and switched off with Visible = False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField1_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Visible"
        ' With Visible = False the check box is not rendered, so nothing is sent to the browser
        ' and no posted value arrives for it; its Checked state exists only on the server.
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180098, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control931() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180172, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As CheckBox
        ' Same steps as GenericField1_Visible, differing only in field and ID.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField2_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180178, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control932() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180252, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As CheckBox
        ' Check box three of the ten; same build steps and the same Visible = False rule.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField3_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180258, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control933() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180332, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As CheckBox
        ' Check box four; setting Visible to True elsewhere is what would make it render and post
        ' back.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField4_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180338, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control934() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180412, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As CheckBox
        ' Check box five, built exactly like the others in the series.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField5_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180418, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control935() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180492, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As CheckBox
        ' Check box six; skin first, then ID, then Visible, so the explicit False overrides any
        ' skin setting for visibility.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField6_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180498, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control936() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180572, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As CheckBox
        ' Check box seven, built like the rest of the series.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField7_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180578, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control937() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180652, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As CheckBox
        ' Check box eight; its field is assigned before configuration, like every other builder
        ' here.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField8_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180658, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control938() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180732, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As CheckBox
        ' Check box nine; same steps, field assignment first.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField9_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180738, 74, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control939() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180812, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Visible() As CheckBox
        ' Check box ten, the last of the series; only its ID string is longer, the build steps are
        ' unchanged.
        Dim ctrl As CheckBox = New CheckBox()
        Me.GenericField10_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180818, 75, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control940() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180893, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As TextBox
        ' Builds GenericField1FieldType, a text box that is both not rendered and preset to "1",
        ' so the page starts with a type value of "1" for generic field one without showing or
        ' posting it.
        Dim ctrl As TextBox = New TextBox()
        Me.GenericField1FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FieldType"
        ctrl.Visible = False
        ' This text is assigned every time the control tree is built; because the box is not
        ' rendered, no form post can replace it, so it reads "1" unless server code changes it
        ' afterwards.
        ctrl.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180899, 95, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control941() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180994, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As TextBox
        ' GenericField2FieldType repeats these steps, so field two also starts with type "1".
        Dim ctrl As TextBox = New TextBox()
        Me.GenericField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181000, 95, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control942() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181095, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As TextBox
        ' GenericField3FieldType likewise starts at "1" and is never rendered.
        Dim ctrl As TextBox = New TextBox()
        Me.GenericField3FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181101, 95, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control943() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181196, 6, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As TextBox
        ' GenericField4FieldType is the last type box built here and follows the same pattern, not
        ' rendered with Text preset to "1".
        Dim ctrl As TextBox = New TextBox()
        Me.GenericField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4FieldType"
        ctrl.Visible = False
        ' As with the other type boxes, "1" is set after the skin, so a skin cannot change this
        ' starting value.
        ctrl.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181202, 95, False})
        Return ctrl
    End Function
End Class
End Namespace
