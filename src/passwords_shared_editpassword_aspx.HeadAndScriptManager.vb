' Builds part of a page's control tree: the head element with its links, title, literal and code
' blocks, the whitespace literals around the opening body tag, a RadScriptManager, a disabled
' Timer, and a run of Telerik AJAX settings. Each AjaxSetting builder names the control that
' starts an AJAX request. It then passes that setting's UpdatedControls collection to a Sub, which
' appends the controls to refresh. Each of those targets comes from its own small Function that
' returns one AjaxUpdatedControl per ID. The head, the script manager and the timer are also
' stored in the page fields Head1, RadScriptManager1 and Timer1, so page code can reach them after
' the tree is built.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        ''' <summary>
        ''' Creates the head element and stores it in Head1. It then adds its nine children one at a
        ''' time through the parser interface, and they render in the order they are added. Moving
        ''' an AddParsedSubObject call therefore moves that child's markup in the emitted head. For
        ''' example, adding title1 before link1 would put the title ahead of all three link
        ''' elements.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' The "head" string passed to the constructor is the tag name the element renders
            ' with.
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            ' The field is set before any child is built, so Head1 already refers to this element
            ' while the children are attached.
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            ' link1 is built at its declaration, while the other children are built just before
            ' each is added. Both orders produce the same sequence of children in the head.
            Dim link1 As HtmlLink = Me.__BuildControl__control3()
            Dim link2 As HtmlLink
            Dim link3 As HtmlLink
            Dim literal1 As LiteralControl
            Dim title1 As HtmlTitle
            Dim headLiteral As Literal
            Dim codeBlock As RadCodeBlock
            Dim literal2 As LiteralControl
            Dim scriptBlock As RadCodeBlock
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(link1)
            link2 = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(link2)
            link3 = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(link3)
            literal1 = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(literal1)
            title1 = Me.__BuildControl__control7()
            __parser.AddParsedSubObject(title1)
            ' A Literal server control sits between the title and the first code block. Any text
            ' page code assigns to it at runtime renders at exactly this spot in the head.
            headLiteral = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(headLiteral)
            codeBlock = Me.__BuildControl__control8()
            __parser.AddParsedSubObject(codeBlock)
            literal2 = Me.__BuildControl__control9()
            __parser.AddParsedSubObject(literal2)
            scriptBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(scriptBlock)
            ' The trace call is made after all nine children are attached, so it receives the
            ' fully populated head. The literal builders below pass True as the last element of
            ' this array, and this call passes False.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 408, 44859, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Returns the fixed text that opens the body: a CRLF, the "&lt;body&gt;" tag, another CRLF
        ''' and four spaces of indentation. It is plain text, so it renders verbatim with no
        ''' server-side processing.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45267, 14, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' A whitespace-only literal (CRLF plus four spaces) keeps the indentation between sibling
        ''' controls in the rendered markup. The builders at 72 and 90 create the same text as
        ''' separate instances, because one control instance can have only one parent in the tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45313, 6, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the script manager and stores it in RadScriptManager1. RadScriptManager derives
        ''' from ScriptManager, which is what the Timer and AJAX partial updates on the page depend
        ''' on.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim __ctrl As RadScriptManager = New RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is measured in seconds, so 3600 allows a partial postback up to
            ' one hour. A request still running after 60 minutes is abandoned on the client.
            __ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45319, 119, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45438, 6, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the timer and stores it in Timer1, so page code can switch it on later.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTimer1() As Global.System.Web.UI.Timer
            Dim __ctrl As Global.System.Web.UI.Timer = New Global.System.Web.UI.Timer()
            Me.Timer1 = __ctrl
            __ctrl.ID = "Timer1"
            ' Interval is in milliseconds, so 1000 means one tick postback per second once the
            ' timer runs.
            __ctrl.Interval = 1000
            ' The timer starts disabled, so no tick requests are sent until page code sets Enabled
            ' to True. Without this, the page would post back every second from its first load.
            __ctrl.Enabled = False
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45444, 72, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As LiteralControl
            Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45516, 6, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Each Function in this group returns one AjaxUpdatedControl that holds only a control ID
        ''' string. The ID is looked up later when the AJAX manager resolves its settings, so a
        ''' mistyped ID produces no error at this point.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "OTPIssuer"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "OTPPassword"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "TimeRemainingLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "progressBar"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the collection passed in by the caller rather than creating a new one, so these
        ''' targets end up inside the StartTimerButton setting. They are added in this order:
        ''' OTPIssuer, OTPPassword, TimeRemainingLabel, progressBar.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control17()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxUpdatedControl = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As AjaxUpdatedControl = Me.__BuildControl__control20()
            __ctrl.Add(__ctrl4)
        End Sub

        ''' <summary>
        ''' When StartTimerButton starts an AJAX request, the response refreshes the four controls
        ''' added by the Sub above. The button itself is not in that list, so its own rendering is
        ''' left unchanged.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "StartTimerButton"
            Me.__BuildControl__control16(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' These four builders repeat the IDs used by control17 to control20, but as new instances
        ''' for the Timer1 setting. Editing one setting's target list therefore leaves the other
        ''' setting's list untouched.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "OTPIssuer"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "OTPPassword"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "TimeRemainingLabel"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "progressBar"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the Timer1 setting's UpdatedControls with the same four IDs, added in the same
        ''' order as the StartTimerButton list.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control24()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As AjaxUpdatedControl = Me.__BuildControl__control25()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As AjaxUpdatedControl = Me.__BuildControl__control26()
            __ctrl.Add(__ctrl4)
        End Sub

        ''' <summary>
        ''' Registering Timer1 as an AJAX trigger means each tick, once the timer is enabled,
        ''' refreshes OTPIssuer, OTPPassword, TimeRemainingLabel and progressBar. With Interval at
        ''' 1000, that is one partial refresh per second.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "Timer1"
            Me.__BuildControl__control22(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Inline render mode makes the panel that wraps this target render as a span instead of a
        ''' div. The refreshed button therefore stays in the flow of the line instead of starting a
        ''' new block.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField1VisibilityButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField1Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds two targets to the GenericField1VisibilityButton setting: the button itself, then
        ''' the GenericField1Password box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control29()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control30()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' Because the trigger lists itself as a target, the response replaces both the button's
        ''' markup and the password box's markup. Server-side changes to the button, such as a new
        ''' text or state, are shown after the click.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            ' Every password field follows the same pattern: a visibility setting and a generate
            ' setting, and each updates the triggering button plus that field's password box.
            __ctrl.AjaxControlID = "GenericField1VisibilityButton"
            Me.__BuildControl__control28(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Returns the generate button as its own refresh target, with inline rendering like the
        ''' visibility button's.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField1GeneratePasswordButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField1Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the generate button and then GenericField1Password to the setting built in
        ''' control31.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control33()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control34()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' Clicking GenericField1GeneratePasswordButton refreshes itself and the
        ''' GenericField1Password box. A value the server writes into that box during the request is
        ''' shown without a full page reload.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField1GeneratePasswordButton"
            Me.__BuildControl__control32(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Field 2 repeats field 1's structure with GenericField2 IDs. The trigger and both targets
        ''' must carry the same number; a mismatch would make one field's button refresh another
        ''' field's box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField2VisibilityButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField2Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control36(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control38()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' Visibility setting for field 2: GenericField2VisibilityButton refreshes itself and
        ''' GenericField2Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField2VisibilityButton"
            Me.__BuildControl__control36(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField2GeneratePasswordButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField2Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control41()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control42()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' Generate setting for field 2: GenericField2GeneratePasswordButton refreshes itself and
        ''' GenericField2Password, both rendered inline.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField2GeneratePasswordButton"
            Me.__BuildControl__control40(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Field 3 targets are built the same way with GenericField3 IDs and inline render mode.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField3VisibilityButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField3Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control44(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control45()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control46()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' GenericField3VisibilityButton refreshes itself and GenericField3Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField3VisibilityButton"
            Me.__BuildControl__control44(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField3GeneratePasswordButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField3Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control49()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control50()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' GenericField3GeneratePasswordButton refreshes itself and GenericField3Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField3GeneratePasswordButton"
            Me.__BuildControl__control48(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Field 4 targets use GenericField4 IDs. Each target is again a new AjaxUpdatedControl
        ''' instance, not shared with the visibility setting of another field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField4VisibilityButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField4Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control53()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control54()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' GenericField4VisibilityButton refreshes itself and GenericField4Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField4VisibilityButton"
            Me.__BuildControl__control52(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField4GeneratePasswordButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField4Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control56(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control57()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control58()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' GenericField4GeneratePasswordButton refreshes itself and GenericField4Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField4GeneratePasswordButton"
            Me.__BuildControl__control56(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Field 5 targets follow the same inline pattern with GenericField5 IDs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField5VisibilityButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField5Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control60(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control61()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control62()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' GenericField5VisibilityButton refreshes itself and GenericField5Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField5VisibilityButton"
            Me.__BuildControl__control60(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField5GeneratePasswordButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField5Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control64(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control65()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control66()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' GenericField5GeneratePasswordButton refreshes itself and GenericField5Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField5GeneratePasswordButton"
            Me.__BuildControl__control64(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Field 6 visibility targets: the GenericField6VisibilityButton itself and the
        ''' GenericField6Password box, both inline.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField6VisibilityButton"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As AjaxUpdatedControl
            Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            __ctrl.ControlID = "GenericField6Password"
            __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control68(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control69()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As AjaxUpdatedControl = Me.__BuildControl__control70()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' Builds the last setting in this class part: GenericField6VisibilityButton refreshes
        ''' itself and GenericField6Password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As AjaxSetting
            Dim __ctrl As AjaxSetting = New AjaxSetting()
            __ctrl.AjaxControlID = "GenericField6VisibilityButton"
            Me.__BuildControl__control68(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

    End Class

End Namespace
