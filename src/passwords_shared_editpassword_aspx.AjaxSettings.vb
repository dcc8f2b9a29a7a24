Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ' The ID is a plain string that is matched against a control on the page when the page
        ' runs. The compiler does not check it, so renaming the button in markup without changing
        ' this literal goes unnoticed until the page runs.
        ctrl.ControlID = "GenericField6GeneratePasswordButton"
        ' Inline mode makes the panel that wraps the refreshed control render as a span instead of
        ' the default div. The button or text box then stays in the surrounding line of content
        ' rather than being pushed onto a block of its own.
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        ' The returned entry is not yet in any collection. Its only caller,
        ' __BuildControl__control72, adds it to the setting's update list.
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the second target of the GenericField6 generate-button rule, the password field
        ' itself. It is built independently of the button entry, so the two objects share nothing
        ' and each can be edited alone.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6Password"
        ' Both targets of this rule use inline mode, so the button and the field get the same kind
        ' of wrapper when the response replaces them.
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control72(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Fills the update list of the GenericField6 generate-button setting in place. The
        ' parameter is that setting's own UpdatedControls object, so each Add is seen through the
        ' setting and nothing needs to be returned.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control73
        ' The button entry is added first and the password entry second, and the collection keeps
        ' them in that order. Reusing the one local works only because each Add runs before the
        ' local is reassigned.
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control74
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.AjaxSetting
        ' Assembles one complete ajax rule. The trigger ID names the control whose postback is
        ' sent as an ajax request, and the UpdatedControls list names the controls whose markup is
        ' re-rendered in the reply.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField6GeneratePasswordButton"
        ' The list is filled on the setting's own UpdatedControls object after the trigger ID is
        ' set. Both steps finish before the return, so the caller always receives a complete rule.
        ' This rule pairs GenericField6GeneratePasswordButton with itself and with
        ' GenericField6Password.
        Me.__BuildControl__control72(ctrl.UpdatedControls)
        
        ' Nothing here attaches the setting to an ajax manager. The caller holds the returned
        ' object and decides where it goes.
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control77() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the first target of the GenericField7 visibility rule. The visibility button
        ' lists itself as a target, so whatever its postback changes on the button is re-rendered
        ' together with the password field.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField7VisibilityButton"
        ' Inline keeps the wrapper a span, matching every other per-field target in this class.
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control78() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the GenericField7Password entry for the visibility rule. The same ID gets a
        ' second, separate entry in the generate rule further down, because one object is not
        ' shared between two collections here.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField7Password"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control76(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Fills the visibility setting's list with two entries, button first and then field. It
        ' follows the same pattern used for every numbered field.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control77
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control78
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control75() As Global.Telerik.Web.UI.AjaxSetting
        ' Creates the GenericField7VisibilityButton rule and fills its update list before
        ' returning it. Field 7 has two rules, one per button, and both refresh
        ' GenericField7Password.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField7VisibilityButton"
        Me.__BuildControl__control76(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the first target of the GenericField7 generate-button rule, again the trigger
        ' button itself. Keeping the trigger in its own list means the button's markup is
        ' refreshed whenever it posts back.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField7GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control82() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the password field entry for the generate rule. It is a separate object from the
        ' one built for the visibility rule even though the ID is identical.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField7Password"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control80(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Adds the field 7 generate-button target and the password target, in that order, to the
        ' collection the caller passes in.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control81
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control82
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control79() As Global.Telerik.Web.UI.AjaxSetting
        ' Returns the finished GenericField7GeneratePasswordButton rule, with its two targets
        ' filled in by __BuildControl__control80.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField7GeneratePasswordButton"
        Me.__BuildControl__control80(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Starts the GenericField8 visibility rule. The button is listed among its own targets,
        ' and inline mode is used so the span wrapper stays in the field's row.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField8VisibilityButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the GenericField8Password target. An identically configured entry is created
        ' again for the field 8 generate rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField8Password"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control84(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Both field 8 visibility targets go into the setting's list. If the ID strings here and
        ' in the trigger differ in field number, one field's button would refresh another field,
        ' so the digits must agree across all three methods of a rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control85
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control86
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.AjaxSetting
        ' Ties the update list built by __BuildControl__control84 to the
        ' GenericField8VisibilityButton trigger and hands the completed rule back.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField8VisibilityButton"
        Me.__BuildControl__control84(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the field 8 generate-button entry. Like every per-field trigger in this class, it
        ' is its own first target.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField8GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control90() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the second field 8 generate target, the password field that this button's
        ' postback changes.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField8Password"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control88(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Adds the button and then the field. The local variable is overwritten between the two
        ' adds, so the second call must not move above the first Add.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control89
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control90
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.AjaxSetting
        ' Completes the GenericField8GeneratePasswordButton rule. Its targets mirror those of the
        ' field 8 visibility rule except for the trigger ID.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField8GeneratePasswordButton"
        Me.__BuildControl__control88(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control93() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Starts the GenericField9 visibility rule with the button as its own first target.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField9VisibilityButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control94() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the field 9 password target for the visibility rule. It has the same ID and
        ' render mode as the entry built later for the generate rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField9Password"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control92(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Fills the field 9 visibility list in the same two-step order used throughout.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control93
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control94
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.AjaxSetting
        ' Returns the GenericField9VisibilityButton rule once __BuildControl__control92 has filled
        ' its list.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField9VisibilityButton"
        Me.__BuildControl__control92(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control97() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the field 9 generate-button self-target. It is set to inline like its neighbours.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField9GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the field 9 password target for the generate rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField9Password"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control96(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Adds the two field 9 generate targets to the collection owned by the setting under
        ' construction.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control97
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control98
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control95() As Global.Telerik.Web.UI.AjaxSetting
        ' Finishes the GenericField9GeneratePasswordButton rule and returns it complete.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField9GeneratePasswordButton"
        Me.__BuildControl__control96(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Starts the GenericField10 visibility rule. It is the last numbered field handled in this
        ' class, and it follows the same self-plus-password layout.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField10VisibilityButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control102() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the field 10 password target for the visibility rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField10Password"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control100(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Fills the field 10 visibility list, button first and then field.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control101
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control102
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.AjaxSetting
        ' Returns the GenericField10VisibilityButton rule with its two inline targets.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField10VisibilityButton"
        Me.__BuildControl__control100(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the field 10 generate-button self-target.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField10GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the field 10 password target for the generate rule. It is separate from the
        ' visibility rule's entry even though both point at the same ID.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField10Password"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control104(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Adds the two field 10 generate targets in the usual order.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control105
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control106
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.AjaxSetting
        ' Completes the last per-field rule, GenericField10GeneratePasswordButton.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField10GeneratePasswordButton"
        Me.__BuildControl__control104(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the single target of the page-level generate rule. Unlike the per-field buttons,
        ' this trigger does not list itself, so only PasswordPanel and whatever it contains are
        ' re-rendered.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PasswordPanel"
        ' Inline mode here wraps the whole panel in a span rather than a div. If the panel
        ' contains block content, this is the setting to revisit when its layout changes.
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control108(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Holds a single entry, so the list for GeneratePasswordButton has a count of one.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control109
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.AjaxSetting
        ' Builds the rule linking GeneratePasswordButton to PasswordPanel. It is the only rule in
        ' this class whose target ID differs from its trigger's naming pattern.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GeneratePasswordButton"
        Me.__BuildControl__control108(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the first target of the CopyClipboard rule. No render mode is set, so this entry
        ' keeps the default, unlike every per-field and panel entry above.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the hidden field target. It is refreshed in the same response as AddAuditLink, so
        ' both reflect the state left by the copy postback.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control111(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Adds AddAuditLink and then hiddenPasswordField. All eight copy rules in this class fill
        ' their lists with this same pair in this same order.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control112
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control113
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.AjaxSetting
        ' Creates the rule for CopyClipboard. The trigger is not among its own targets, so the
        ' copy control itself is not re-rendered, only the link and the hidden field.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard"
        Me.__BuildControl__control111(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the AddAuditLink target for CopyClipboard2. It is a fresh object, not the one
        ' used by the CopyClipboard rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the hidden field target for CopyClipboard2, left at the default render mode.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control115(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Fills the CopyClipboard2 list with the shared pair of target IDs.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control116
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control117
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.AjaxSetting
        ' Completes the CopyClipboard2 rule. Changing what a copy refreshes means editing every
        ' copy rule's filler, because each repeats the two IDs on its own.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard2"
        Me.__BuildControl__control115(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the AddAuditLink target for CopyClipboard3.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the hidden field target for CopyClipboard3.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control119(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Adds both CopyClipboard3 targets, link first.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control120
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control121
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.AjaxSetting
        ' Returns the CopyClipboard3 rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard3"
        Me.__BuildControl__control119(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the AddAuditLink target for CopyClipboard4, again with no render mode set.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the hidden field target for CopyClipboard4.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control123(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Fills the CopyClipboard4 list with the same pair and order as the other copy rules.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control124
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control125
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.AjaxSetting
        ' Creates the CopyClipboard4 rule and returns it with its list filled.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard4"
        Me.__BuildControl__control123(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the AddAuditLink target for CopyClipboard5.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the hidden field target for CopyClipboard5.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control127(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Adds the two CopyClipboard5 targets.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control128
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control129
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.AjaxSetting
        ' Returns the CopyClipboard5 rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard5"
        Me.__BuildControl__control127(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the AddAuditLink target for CopyClipboard6.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the hidden field target for CopyClipboard6.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control131(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Fills the CopyClipboard6 list, link then field.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control132
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control133
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.AjaxSetting
        ' Completes the CopyClipboard6 rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard6"
        Me.__BuildControl__control131(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the AddAuditLink target for CopyClipboard7.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the hidden field target for CopyClipboard7.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control135(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Adds both CopyClipboard7 targets to the setting's own collection.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control136
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control137
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.AjaxSetting
        ' Returns the CopyClipboard7 rule.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard7"
        Me.__BuildControl__control135(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the AddAuditLink target for CopyClipboard8, the last copy trigger in this class.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Builds the hidden field target for CopyClipboard8.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control139(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        ' Fills the CopyClipboard8 list with the shared pair.
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control140
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control141
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.AjaxSetting
        ' Completes the final rule. Across the eight copy triggers, each returned setting carries
        ' two entries, so eight rules build sixteen separate target objects that all name the same
        ' two IDs.
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard8"
        Me.__BuildControl__control139(ctrl.UpdatedControls)
        
        Return ctrl
    End Function
End Class
End Namespace
