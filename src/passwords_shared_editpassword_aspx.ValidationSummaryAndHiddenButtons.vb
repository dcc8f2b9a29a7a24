' Builds part of the edit-password page's control tree: a validation summary, two hidden input
' fields, a hidden save button, an audit link button and a hidden start-timer button, with
' whitespace literals between them. Each non-literal builder creates a fresh control, stores it in
' the matching page field so other page code can reach it, sets its ID and attributes, and returns
' it to the caller. The literal builders only return markup text and set no field.
Namespace ASP
Partial Class passwords_shared_editpassword_aspx
    Inherits passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the summary for this page's validators.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlValidationSummary1() As System.Web.UI.WebControls.ValidationSummary

        Dim summary As System.Web.UI.WebControls.ValidationSummary


        summary = New System.Web.UI.WebControls.ValidationSummary

        ' The field is assigned before the control is configured, so the page field and the
        ' returned object are the same instance.
        Me.ValidationSummary1 = summary


        ' The skin is applied first, so the ID and properties set below win over any matching skin
        ' values.
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        ' With the message box on and the inline summary off, validation errors appear only in a
        ' client alert box, and the summary takes no room in the page layout.
        summary.ShowMessageBox = true
        summary.ShowSummary = false

        __PageInspector_SetTraceData(summary, Nothing, 188415, 106, false)
        Return summary

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control988() As System.Web.UI.LiteralControl

        Dim control As System.Web.UI.LiteralControl


        ' Holds the whitespace between tags (two line breaks, then four spaces). It is rendered
        ' exactly as written, so the page's HTML keeps its layout.
        control = New System.Web.UI.LiteralControl(vbCrLf & _
                vbCrLf & _
                "    ")



        __PageInspector_SetTraceData(control, Nothing, 188521, 8, true)
        Return control

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhiddenPasswordField() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim htmlinputhidden As System.Web.UI.HtmlControls.HtmlInputHidden


        htmlinputhidden = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hiddenPasswordField = htmlinputhidden


        htmlinputhidden.ID = "hiddenPasswordField"
        ' The type is also written through IAttributeAccessor, so it is rendered as an explicit
        ' attribute even though HtmlInputHidden is already a hidden input.
        CType(htmlinputhidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        __PageInspector_SetTraceData(htmlinputhidden, Nothing, 188529, 63, false)
        Return htmlinputhidden

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control989() As System.Web.UI.LiteralControl

        Dim control As System.Web.UI.LiteralControl


        ' Whitespace between the two hidden fields: one line break and four spaces.
        control = New System.Web.UI.LiteralControl(vbCrLf & _
                "    ")



        __PageInspector_SetTraceData(control, Nothing, 188592, 6, true)
        Return control

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidingClass() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim htmlinputhidden As System.Web.UI.HtmlControls.HtmlInputHidden


        htmlinputhidden = New System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidingClass = htmlinputhidden


        htmlinputhidden.ID = "hidingClass"
        ' As with hiddenPasswordField, the type is written as an explicit attribute.
        CType(htmlinputhidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        __PageInspector_SetTraceData(htmlinputhidden, Nothing, 188598, 55, false)
        Return htmlinputhidden

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control990() As System.Web.UI.LiteralControl

        Dim control As System.Web.UI.LiteralControl


        control = New System.Web.UI.LiteralControl(vbCrLf & _
                "    ")



        __PageInspector_SetTraceData(control, Nothing, 188653, 6, true)
        Return control

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSaveButton2() As System.Web.UI.WebControls.Button

        Dim button As System.Web.UI.WebControls.Button


        button = New System.Web.UI.WebControls.Button

        Me.SaveButton2 = button


        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton2"
        ' Turning validation off lets a postback from this button skip the page validators that
        ' ValidationSummary1 reports on.
        button.CausesValidation = false
        ' An inline style of display: none keeps the button out of view. It is still rendered, so
        ' it stays in the page and can still post back.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        __PageInspector_SetTraceData(button, Nothing, 188659, 105, false)
        Return button

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control991() As System.Web.UI.LiteralControl

        Dim control As System.Web.UI.LiteralControl


        control = New System.Web.UI.LiteralControl(vbCrLf & _
                "    ")



        __PageInspector_SetTraceData(control, Nothing, 188764, 6, true)
        Return control

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAddAuditLink() As System.Web.UI.WebControls.LinkButton

        Dim linkbutton As System.Web.UI.WebControls.LinkButton


        linkbutton = New System.Web.UI.WebControls.LinkButton

        Me.AddAuditLink = linkbutton


        linkbutton.ApplyStyleSheetSkin(Me)
        linkbutton.ID = "AddAuditLink"
        ' Clicks on this link post back without running page validation.
        linkbutton.CausesValidation = false

        __PageInspector_SetTraceData(linkbutton, Nothing, 188770, 91, false)
        Return linkbutton

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control992() As System.Web.UI.LiteralControl

        Dim control As System.Web.UI.LiteralControl


        control = New System.Web.UI.LiteralControl(vbCrLf & _
                "    ")



        __PageInspector_SetTraceData(control, Nothing, 188861, 6, true)
        Return control

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlStartTimerButton() As System.Web.UI.WebControls.Button

        Dim button As System.Web.UI.WebControls.Button


        button = New System.Web.UI.WebControls.Button

        Me.StartTimerButton = button


        button.ApplyStyleSheetSkin(Me)
        button.ID = "StartTimerButton"
        button.CausesValidation = false
        ' With empty text and the hidden style set below, the button renders as an invisible
        ' input.
        button.Text = ""
        ' The attribute name is written as "Style", while SaveButton2 uses "style". HTML attribute
        ' names are case-insensitive, so both give the same hiding effect.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "display: none;")

        __PageInspector_SetTraceData(button, Nothing, 188867, 107, false)
        Return button

    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control993() As System.Web.UI.LiteralControl

        Dim control As System.Web.UI.LiteralControl


        ' Unlike the earlier literals, this one starts with two spaces before its line breaks,
        ' matching the text after the last button.
        control = New System.Web.UI.LiteralControl("  " & vbCrLf & _
                vbCrLf & _
                "    ")



        __PageInspector_SetTraceData(control, Nothing, 188974, 10, true)
        Return control

    End Function
End Class
End Namespace
