Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds one target entry for the CopyClipboard9 setting: a new AjaxUpdatedControl that refers
    ''' to AddAuditLink by its string ID. That string must match the server ID of a control on this
    ''' page, so renaming the control means changing every literal here that names it. No render
    ''' mode is set, so the wrapper keeps its default, unlike the Password and Save targets further
    ''' down, which set Inline. DebuggerNonUserCode makes debuggers treat this builder, and each one
    ''' like it, as non-user code and step over it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AddAuditLink"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second CopyClipboard9 target, hiddenPasswordField. Each builder here returns a new object on
    ''' every call. The four clipboard settings list the same two IDs but never share an
    ''' AjaxUpdatedControl instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "hiddenPasswordField"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the UpdatedControls collection passed in by the caller instead of creating one,
    ''' because the AjaxSetting already owns that collection. Entries are added in call order:
    ''' AddAuditLink, then hiddenPasswordField. If the second builder throws, the collection keeps
    ''' only the first entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control143(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control144()
        __ctrl.Add(updated1)
        Dim updated2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control145()
        __ctrl.Add(updated2)
    End Sub

    ''' <summary>
    ''' Links CopyClipboard9 to its targets. When CopyClipboard9 starts an AJAX request,
    ''' RadAjaxManager re-renders AddAuditLink and hiddenPasswordField in the response.
    ''' CopyClipboard9 itself is not in its own list, so its markup is left as it was.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CopyClipboard9"
        __BuildControl__control143(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' AddAuditLink target for the CopyClipboard10 setting. It is a new instance, separate from the
    ''' one built for CopyClipboard9.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AddAuditLink"
        Return __ctrl
    End Function

    ''' <summary>
    ''' hiddenPasswordField target for CopyClipboard10, also a separate instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "hiddenPasswordField"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the two CopyClipboard10 targets in the same order as the CopyClipboard9 list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control147(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control148()
        __ctrl.Add(updated1)
        Dim updated2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control149()
        __ctrl.Add(updated2)
    End Sub

    ''' <summary>
    ''' Setting for CopyClipboard10. The four clipboard settings, 9 through 12, differ only in
    ''' AjaxControlID. Any change to what a copy refreshes has to be made in all four sets of target
    ''' builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CopyClipboard10"
        __BuildControl__control147(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' AddAuditLink target for CopyClipboard11.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AddAuditLink"
        Return __ctrl
    End Function

    ''' <summary>
    ''' hiddenPasswordField target for CopyClipboard11.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "hiddenPasswordField"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the CopyClipboard11 targets: AddAuditLink first, then hiddenPasswordField.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control151(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control152()
        __ctrl.Add(updated1)
        Dim updated2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control153()
        __ctrl.Add(updated2)
    End Sub

    ''' <summary>
    ''' Setting for CopyClipboard11, with the same two targets as the other clipboard settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CopyClipboard11"
        __BuildControl__control151(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' AddAuditLink target for CopyClipboard12, the last of the clipboard group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AddAuditLink"
        Return __ctrl
    End Function

    ''' <summary>
    ''' hiddenPasswordField target for CopyClipboard12.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "hiddenPasswordField"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the two CopyClipboard12 targets to the collection owned by its setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control155(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control156()
        __ctrl.Add(updated1)
        Dim updated2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control157()
        __ctrl.Add(updated2)
    End Sub

    ''' <summary>
    ''' Setting for CopyClipboard12. After this one, the settings switch from the shared clipboard
    ''' pattern to targets chosen per control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CopyClipboard12"
        __BuildControl__control155(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' ConfirmPassword target for the Password setting. UpdatePanelRenderMode.Inline makes the
    ''' wrapper placed around the refreshed control render as an inline span instead of a block div.
    ''' This keeps the field on its line when its markup is replaced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ConfirmPassword"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' BadPasswordImage target, also Inline, so the image stays next to the field it marks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "BadPasswordImage"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' StrengthStatus target, Inline like the other two Password targets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "StrengthStatus"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds three targets in order: ConfirmPassword, BadPasswordImage, StrengthStatus. One request
    ''' from Password refreshes all three together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control159(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control160()
        __ctrl.Add(updated1)
        Dim updated2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control161()
        __ctrl.Add(updated2)
        Dim updated3 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control162()
        __ctrl.Add(updated3)
    End Sub

    ''' <summary>
    ''' When Password posts through AJAX, the response re-renders the confirmation field, the
    ''' bad-password image and the strength status. Whatever server code handling that request
    ''' changes on those three controls appears without a full page reload. Password is not listed
    ''' as its own target, so its markup, including what the user typed, is not replaced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "Password"
        __BuildControl__control159(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' SaveProgressImage target for the SaveButton setting, rendered Inline.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SaveProgressImage"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' SaveButton listed as a target of itself. The button's own markup is re-rendered in the
    ''' response to its own request, so changes server code makes to the button show up.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SaveButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the progress image first, then the button, to the SaveButton setting's collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control164(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control165()
        __ctrl.Add(updated1)
        Dim updated2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control166()
        __ctrl.Add(updated2)
    End Sub

    ''' <summary>
    ''' Setting for SaveButton. One click refreshes the progress image and the button together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SaveButton"
        __BuildControl__control164(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' SaveProgressImage again, as a new instance for the SaveButton2 setting. Both save buttons
    ''' refresh the same image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SaveProgressImage"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' SaveButton2 target. SaveButton2 refreshes itself, not SaveButton. Each save button
    ''' re-renders only its own markup plus the shared progress image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SaveButton2"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds SaveProgressImage, then SaveButton2, in the same order as the SaveButton list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control168(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control169()
        __ctrl.Add(updated1)
        Dim updated2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control170()
        __ctrl.Add(updated2)
    End Sub

    ''' <summary>
    ''' Setting for SaveButton2, the second save trigger, alongside SaveButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SaveButton2"
        __BuildControl__control168(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' LaunchURLImage, the only target of its own setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "LaunchURLImage"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the single LaunchURLImage target.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control172(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control173()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' Self-refresh setting: LaunchURLImage is both the control that starts the request and its
    ''' only target. ScanQRImageButton1, OTPManualButton and CancelButton below follow the same
    ''' single-target shape. Each uses a chain of three methods: target, collection filler and
    ''' setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "LaunchURLImage"
        __BuildControl__control172(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' ScanQRImageButton1 target, rendered Inline.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ScanQRImageButton1"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the one ScanQRImageButton1 target.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control175(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control176()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' ScanQRImageButton1 re-renders only itself when it starts an AJAX request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ScanQRImageButton1"
        __BuildControl__control175(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' OTPManualButton target, rendered Inline.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "OTPManualButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the one OTPManualButton target.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control178(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control179()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' OTPManualButton refreshes only its own markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "OTPManualButton"
        __BuildControl__control178(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' CancelButton target, rendered Inline.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "CancelButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the one CancelButton target.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control181(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control182()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' CancelButton refreshes only itself. Any other page changes a cancel needs must come from
    ''' something other than this setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CancelButton"
        __BuildControl__control181(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Target ID bottomPositionDivx, used exactly as written, including the trailing x. The match
    ''' is by this literal string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "bottomPositionDivx"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the one bottomPositionDivx target.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control184(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control185()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' ImageComboBox refreshes bottomPositionDivx but is not its own target. A change in the combo
    ''' box re-renders that element while the combo box markup stays as it was.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ImageComboBox"
        __BuildControl__control184(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' ValidationScripts target. It appears both here and as the control that starts the request in
    ''' its setting below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ValidationScripts"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Val_HourRadComboBox target, rendered Inline.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "Val_HourRadComboBox"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Val_MinuteRadComboBox target, rendered Inline.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "Val_MinuteRadComboBox"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds three targets in order: ValidationScripts, then the hour and minute combo boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control187(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control188()
        __ctrl.Add(updated1)
        Dim updated2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control189()
        __ctrl.Add(updated2)
        Dim updated3 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control190()
        __ctrl.Add(updated3)
    End Sub

    ''' <summary>
    ''' ValidationScripts refreshes itself and the two Val_ combo boxes, so all three are replaced
    ''' in one response.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ValidationScripts"
        __BuildControl__control187(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Scripts target, rendered Inline.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "Scripts"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the one Scripts target.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control192(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control193()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' Scripts refreshes only itself, like the other single-target settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "Scripts"
        __BuildControl__control192(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' ResetNotification target, rendered Inline.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ResetNotification"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the one ResetNotification target.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control195(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control196()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' PasswordResetEnabled refreshes ResetNotification but not itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "PasswordResetEnabled"
        __BuildControl__control195(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the manager's AjaxSettings collection with 46 settings, added in a fixed order that
    ''' the collection keeps. To add a new AJAX trigger, write its builder chain and add one more
    ''' Add call here. A builder that is never called from this method has no effect on the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting1 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control15()
        __ctrl.Add(setting1)
        Dim setting2 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control21()
        __ctrl.Add(setting2)
        Dim setting3 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control27()
        __ctrl.Add(setting3)
        Dim setting4 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control31()
        __ctrl.Add(setting4)
        Dim setting5 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control35()
        __ctrl.Add(setting5)
        Dim setting6 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control39()
        __ctrl.Add(setting6)
        Dim setting7 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control43()
        __ctrl.Add(setting7)
        Dim setting8 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control47()
        __ctrl.Add(setting8)
        Dim setting9 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control51()
        __ctrl.Add(setting9)
        Dim setting10 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control55()
        __ctrl.Add(setting10)
        Dim setting11 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control59()
        __ctrl.Add(setting11)
        Dim setting12 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control63()
        __ctrl.Add(setting12)
        Dim setting13 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control67()
        __ctrl.Add(setting13)
        Dim setting14 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control71()
        __ctrl.Add(setting14)
        Dim setting15 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control75()
        __ctrl.Add(setting15)
        Dim setting16 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control79()
        __ctrl.Add(setting16)
        Dim setting17 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control83()
        __ctrl.Add(setting17)
        Dim setting18 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control87()
        __ctrl.Add(setting18)
        Dim setting19 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control91()
        __ctrl.Add(setting19)
        Dim setting20 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control95()
        __ctrl.Add(setting20)
        Dim setting21 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control99()
        __ctrl.Add(setting21)
        Dim setting22 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control103()
        __ctrl.Add(setting22)
        Dim setting23 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control107()
        __ctrl.Add(setting23)
        Dim setting24 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control110()
        __ctrl.Add(setting24)
        Dim setting25 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control114()
        __ctrl.Add(setting25)
        Dim setting26 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control118()
        __ctrl.Add(setting26)
        Dim setting27 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control122()
        __ctrl.Add(setting27)
        Dim setting28 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control126()
        __ctrl.Add(setting28)
        Dim setting29 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control130()
        __ctrl.Add(setting29)
        Dim setting30 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control134()
        __ctrl.Add(setting30)
        Dim setting31 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control138()
        __ctrl.Add(setting31)
        ' From here each call builds one of the settings defined above, in the order their
        ' builders appear. Setting32 (control142) is CopyClipboard9, and setting46 (control194),
        ' the last, is PasswordResetEnabled.
        Dim setting32 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control142()
        __ctrl.Add(setting32)
        Dim setting33 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control146()
        __ctrl.Add(setting33)
        Dim setting34 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control150()
        __ctrl.Add(setting34)
        Dim setting35 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control154()
        __ctrl.Add(setting35)
        Dim setting36 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control158()
        __ctrl.Add(setting36)
        Dim setting37 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control163()
        __ctrl.Add(setting37)
        Dim setting38 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control167()
        __ctrl.Add(setting38)
        Dim setting39 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control171()
        __ctrl.Add(setting39)
        Dim setting40 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control174()
        __ctrl.Add(setting40)
        Dim setting41 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control177()
        __ctrl.Add(setting41)
        Dim setting42 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control180()
        __ctrl.Add(setting42)
        Dim setting43 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control183()
        __ctrl.Add(setting43)
        Dim setting44 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control186()
        __ctrl.Add(setting44)
        Dim setting45 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control191()
        __ctrl.Add(setting45)
        Dim setting46 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control194()
        __ctrl.Add(setting46)
    End Sub

    ''' <summary>
    ''' Creates the page's RadAjaxManager and stores it in the RadAjaxManager1 field right away. The
    ''' field and the returned control are the same object before any property is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = __ctrl
        ' Applies the skin first. ApplyStyleSheetSkin applies the page's stylesheet theme, and the
        ' properties set after it take precedence over the skin's values. Calling it later would
        ' let the skin override them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        ' The timeout is set through IAttributeAccessor as two strings, AsyncPostBackTimeout and
        ' 3600. The compiler checks neither the name nor the value, so a misspelled name would
        ' still build.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' Attaches the 46 settings last, filling the AjaxSettings collection the new manager
        ' already owns.
        __BuildControl__control14(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static markup written after the manager: two line breaks, then the opening tag of
    ''' outerPageContainer with an inline overflow: auto !important style that takes precedence over
    ''' stylesheet rules for overflow. The div is not closed in this literal, so its closing tag
    ''' must come from content rendered later. Editing one without the other leaves the markup
    ''' unbalanced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        ")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens three more nested divs, innerPageContainer, paddingContainer and title, and leaves all
    ''' three open. Content rendered right after this literal lands inside the title div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & vbCrLf & "            <div class=""title"">")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Image control for the title. It is stored in the Image2 field first, then skinned, then
    ''' given its ID and properties, so those explicit values override the skin. The ~ in ImageUrl
    ''' is resolved against the application root at render time, so the path works wherever the page
    ''' sits in the site.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/nav-osc.png"
        ' Baseline aligns the image's lower edge with the text baseline of the line it sits on.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Return __ctrl
    End Function

    ''' <summary>
    ''' A single non-breaking space entity. LiteralControl writes its text as given, without
    ''' HTML-encoding, so it reaches the browser as an entity. The result is a space the browser
    ''' will not collapse or break the line at.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("&nbsp;")
        Return __ctrl
    End Function
End Class
End Namespace
