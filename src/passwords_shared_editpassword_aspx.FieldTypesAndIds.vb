Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''Control __BuildControl__control944.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control944() As Global.System.Web.UI.LiteralControl

        ' Each LiteralControl builder declares one local, fills it and returns it, so the only
        ' state it touches is the object it creates; no page field refers to these literal
        ' controls.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' The text is a line break followed by four spaces, which is only whitespace between
        ' neighbouring controls; a LiteralControl writes its Text to the response as-is, so
        ' changing it alters the page source layout but not any control's behaviour.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        ' The new control is passed to __PageInspector_SetTraceData together with fixed values
        ' specific to this builder; the literal builders pass True as the last element, while the
        ' TextBox and validator builders below pass False.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181297, 6, true})
        ' The caller receives the same instance that was just traced, so anything it does with the
        ' control afterwards applies to the object that was registered.
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField5FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5FieldType() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the hidden GenericField5FieldType TextBox; the same steps repeat for the
        ' FieldType fields 6 to 10 and then for the PasswordGeneratorID fields, differing only in
        ' the field they fill, the ID and the starting Text.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ' A fresh TextBox is created on every call, so its settings come only from the steps below
        ' and from whatever later page code or view state changes.
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' The page field is assigned before any property is set, so code that reads
        ' GenericField5FieldType always sees this exact instance; renaming the field without
        ' updating this assignment would leave it Nothing.
        Me.GenericField5FieldType = ctrl

        ' Applying the page's style sheet skin first means the ID, Visible and Text values set
        ' afterwards override anything the skin supplies for a TextBox; moving this call below
        ' them would let skin values replace them.
        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField5FieldType
        ' 
        ctrl.ID = "GenericField5FieldType"

        ' 
        ' GenericField5FieldType
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField5FieldType
        ' 
        ctrl.Text = "1"

        ' After the steps above the box has the ID GenericField5FieldType, Visible False and Text
        ' "1"; because Visible is False it renders no HTML, so the browser neither sees nor posts
        ' this value, and code reading Text before anything else sets it gets "1".
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181303, 95, false})
        ' The returned TextBox is the same object stored in GenericField5FieldType, so the caller
        ' and page code share one instance.
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control945.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control945() As Global.System.Web.UI.LiteralControl

        ' Another whitespace-only literal that separates the previous hidden TextBox from the next
        ' one in the rendered markup.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181398, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField6FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6FieldType() As Global.System.Web.UI.WebControls.TextBox
        ' Builds GenericField6FieldType in the same order as the previous field: create, store in
        ' the page field, apply skin, then set ID, Visible False and Text "1".
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' The field must hold this instance before the properties below are set, so any handler
        ' reading GenericField6FieldType works on the configured control.
        Me.GenericField6FieldType = ctrl

        ' The skin is applied ahead of the explicit property assignments so those assignments win;
        ' this is the only step that can bring theme values in.
        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField6FieldType
        ' 
        ctrl.ID = "GenericField6FieldType"

        ' 
        ' GenericField6FieldType
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField6FieldType
        ' 
        ctrl.Text = "1"

        ' With Visible False the box is left out of the rendered page, so its starting Text of "1"
        ' can only be changed by server code during the request, not by anything the browser
        ' sends.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181404, 95, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control946.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control946() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace-only literal between GenericField6FieldType and GenericField7FieldType;
        ' removing it changes only spacing in the page source.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181499, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7FieldType() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField7FieldType follows the FieldType pattern with the same starting Text "1", so
        ' every FieldType box from 5 to 10 starts out equal.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' Assigning the page field here keeps GenericField7FieldType pointing at the instance that
        ' receives the ID and Text below.
        Me.GenericField7FieldType = ctrl

        ' Skin values are applied before the ID, Visible and Text settings so that those settings
        ' take precedence.
        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField7FieldType
        ' 
        ctrl.ID = "GenericField7FieldType"

        ' 
        ' GenericField7FieldType
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField7FieldType
        ' 
        ctrl.Text = "1"

        ' The box now has ID GenericField7FieldType, is hidden from rendering and holds "1"; code
        ' that changes the ID must also change every lookup that finds this box by that string.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181505, 95, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control947.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control947() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace-only literal between GenericField7FieldType and GenericField8FieldType.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181600, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField8FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField8FieldType() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField8FieldType is built the same way as the other FieldType boxes and also
        ' starts with Text "1".
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' The page field is set first, so GenericField8FieldType is never left referring to an
        ' unconfigured TextBox once this method returns.
        Me.GenericField8FieldType = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField8FieldType
        ' 
        ctrl.ID = "GenericField8FieldType"

        ' 
        ' GenericField8FieldType
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField8FieldType
        ' 
        ctrl.Text = "1"

        ' Hidden by Visible False and holding "1", the box carries its value only on the server
        ' side within the page; nothing is rendered for it.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181606, 95, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control948.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control948() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace-only literal between GenericField8FieldType and GenericField9FieldType.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181701, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField9FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' Stores the new TextBox in GenericField9FieldType before configuring it, matching the
        ' order used by every TextBox builder in this class.
        Me.GenericField9FieldType = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField9FieldType
        ' 
        ctrl.ID = "GenericField9FieldType"

        ' 
        ' GenericField9FieldType
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField9FieldType
        ' 
        ctrl.Text = "1"

        ' GenericField9FieldType ends hidden with Text "1"; its value reaches other code only
        ' through server-side reads of this field.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181707, 95, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control949.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control949() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace-only literal between GenericField9FieldType and GenericField10FieldType.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181802, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField10FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10FieldType() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField10FieldType is the last FieldType box and is configured exactly like fields
        ' 5 to 9, including the starting Text "1".
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' Page code reaching GenericField10FieldType gets this instance because the assignment
        ' happens here, before any property is set.
        Me.GenericField10FieldType = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField10FieldType
        ' 
        ctrl.ID = "GenericField10FieldType"

        ' 
        ' GenericField10FieldType
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField10FieldType
        ' 
        ctrl.Text = "1"

        ' The fixed values passed here differ slightly from those of the earlier FieldType
        ' builders, but the control is configured the same way: hidden, with ID
        ' GenericField10FieldType and Text "1".
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181808, 96, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control950.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control950() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace-only literal separating the FieldType boxes from the PasswordGeneratorID
        ' boxes that follow.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181904, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField1PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' Builds GenericField1PasswordGeneratorID, the first of ten hidden PasswordGeneratorID
        ' boxes; these follow the FieldType pattern but start with an empty Text instead of "1".
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ' As with every TextBox here, a new instance is created each call and configured only by
        ' the steps that follow.
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' The field is bound to the instance before configuration, so
        ' GenericField1PasswordGeneratorID always refers to the box that gets the ID below.
        Me.GenericField1PasswordGeneratorID = ctrl

        ' The page skin goes on first; the Visible False and empty Text set afterwards override
        ' any skin values for these properties.
        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField1PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField1PasswordGeneratorID"

        ' 
        ' GenericField1PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField1PasswordGeneratorID
        ' 
        ctrl.Text = ""

        ' The box ends hidden with an empty Text, so code reading
        ' GenericField1PasswordGeneratorID.Text before setting it gets an empty string rather than
        ' Nothing or "1".
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181910, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control951.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control951() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182014, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField2PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField2PasswordGeneratorID repeats the PasswordGeneratorID pattern: create, bind
        ' field, apply skin, then hide it with an empty Text.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField2PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField2PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField2PasswordGeneratorID"

        ' 
        ' GenericField2PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField2PasswordGeneratorID
        ' 
        ctrl.Text = ""

        ' Because it is not rendered, any value placed in this box must be set on the server
        ' during the request in which it is used.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182020, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control952.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control952() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182124, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField3PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField3PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField3PasswordGeneratorID is built identically to the first two
        ' PasswordGeneratorID boxes.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField3PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField3PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField3PasswordGeneratorID"

        ' 
        ' GenericField3PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField3PasswordGeneratorID
        ' 
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182130, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control953.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control953() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182234, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField4PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField4PasswordGeneratorID follows the same steps; only the field, the ID and the
        ' fixed trace values change between these builders.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField4PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField4PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField4PasswordGeneratorID"

        ' 
        ' GenericField4PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField4PasswordGeneratorID
        ' 
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182240, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control954.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control954() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182344, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField5PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField5PasswordGeneratorID follows the same create, bind, skin and configure
        ' order.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField5PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField5PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField5PasswordGeneratorID"

        ' 
        ' GenericField5PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField5PasswordGeneratorID
        ' 
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182350, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control955.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control955() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182454, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField6PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField6PasswordGeneratorID is configured the same way: hidden, with an empty
        ' starting Text.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField6PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField6PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField6PasswordGeneratorID"

        ' 
        ' GenericField6PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField6PasswordGeneratorID
        ' 
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182460, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control956.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control956() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182564, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField7PasswordGeneratorID is built like the other PasswordGeneratorID boxes.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField7PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField7PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField7PasswordGeneratorID"

        ' 
        ' GenericField7PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField7PasswordGeneratorID
        ' 
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182570, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control957.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control957() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182674, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField8PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField8PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField8PasswordGeneratorID is built like the other PasswordGeneratorID boxes.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField8PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField8PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField8PasswordGeneratorID"

        ' 
        ' GenericField8PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField8PasswordGeneratorID
        ' 
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182680, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control958.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control958() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182784, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField9PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField9PasswordGeneratorID is built like the other PasswordGeneratorID boxes.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField9PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField9PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField9PasswordGeneratorID"

        ' 
        ' GenericField9PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField9PasswordGeneratorID
        ' 
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182790, 104, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control959.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control959() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182894, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField10PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        ' GenericField10PasswordGeneratorID is the last of the ten; with fields 1 to 10 each
        ' holding its own box, code that loops over them by number depends on every ID in the
        ' sequence existing.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField10PasswordGeneratorID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' GenericField10PasswordGeneratorID
        ' 
        ctrl.ID = "GenericField10PasswordGeneratorID"

        ' 
        ' GenericField10PasswordGeneratorID
        ' 
        ctrl.Visible = false

        ' 
        ' GenericField10PasswordGeneratorID
        ' 
        ctrl.Text = ""

        ' The box is hidden with an empty Text like the other nine; the different fixed trace
        ' value does not change how it is configured.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 182900, 105, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control960.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control960() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183005, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control OriginalWebUser_ID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOriginalWebUser_ID() As Global.System.Web.UI.WebControls.TextBox
        ' Builds OriginalWebUser_ID, a hidden TextBox with an empty starting Text, using the same
        ' ordering as the GenericField boxes.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' The field is bound first, so server code reading OriginalWebUser_ID always works on this
        ' configured instance.
        Me.OriginalWebUser_ID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' OriginalWebUser_ID
        ' 
        ctrl.ID = "OriginalWebUser_ID"

        ' 
        ' OriginalWebUser_ID
        ' 
        ctrl.Visible = false

        ' 
        ' OriginalWebUser_ID
        ' 
        ctrl.Text = ""

        ' Being Visible False, this box renders nothing; whatever server code stores in it stays
        ' on the server within the page.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183011, 90, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control961.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control961() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183101, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control OriginalWebPassword_ID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOriginalWebPassword_ID() As Global.System.Web.UI.WebControls.TextBox
        ' Builds OriginalWebPassword_ID in the same way: hidden and starting with an empty Text.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' OriginalWebPassword_ID refers to this instance from here on; the ID set below must match
        ' any lookup that uses the string form.
        Me.OriginalWebPassword_ID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' OriginalWebPassword_ID
        ' 
        ctrl.ID = "OriginalWebPassword_ID"

        ' 
        ' OriginalWebPassword_ID
        ' 
        ctrl.Visible = false

        ' 
        ' OriginalWebPassword_ID
        ' 
        ctrl.Text = ""

        ' The box ends hidden with an empty Text; because Visible is False it produces no input
        ' element in the rendered page.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183107, 94, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control962.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control962() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183201, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control PrivilegedAccountID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPrivilegedAccountID() As Global.System.Web.UI.WebControls.TextBox
        ' Builds PrivilegedAccountID as another hidden TextBox with an empty starting Text.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.PrivilegedAccountID = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' PrivilegedAccountID
        ' 
        ctrl.ID = "PrivilegedAccountID"

        ' 
        ' PrivilegedAccountID
        ' 
        ctrl.Visible = false

        ' 
        ' PrivilegedAccountID
        ' 
        ctrl.Text = ""

        ' Code that checks PrivilegedAccountID.Text before anything sets it finds an empty string,
        ' so an empty value is the state it has when nothing has filled it in.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183207, 91, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control963.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control963() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183298, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control UserHasPermissionsToPrivilegedAccountCredential.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserHasPermissionsToPrivilegedAccountCredential() As Global.System.Web.UI.WebControls.TextBox
        ' Builds UserHasPermissionsToPrivilegedAccountCredential as a hidden TextBox; like the
        ' other hidden boxes it starts with an empty Text and holds only what server code puts in
        ' it.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.UserHasPermissionsToPrivilegedAccountCredential = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' UserHasPermissionsToPrivilegedAccountCredential
        ' 
        ctrl.ID = "UserHasPermissionsToPrivilegedAccountCredential"

        ' 
        ' UserHasPermissionsToPrivilegedAccountCredential
        ' 
        ctrl.Visible = false

        ' 
        ' UserHasPermissionsToPrivilegedAccountCredential
        ' 
        ctrl.Text = ""

        ' The box is hidden and empty once configured; any comparison made against its Text sees
        ' the empty string until server code sets another value.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183304, 119, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control964.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control964() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183423, 6, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control Permalink.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPermalink() As Global.System.Web.UI.WebControls.TextBox
        ' Builds Permalink, which unlike the boxes above keeps Visible at its default and is
        ' hidden only by a style attribute.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.Permalink = ctrl

        ' The skin is applied before the ID and the style attribute are set, so these explicit
        ' settings are not replaced by the skin.
        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' Permalink
        ' 
        ctrl.ID = "Permalink"

        ' 
        ' Permalink
        ' 
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        ' Because Permalink is rendered with display: none rather than Visible False, its input
        ' element and value are in the page sent to the browser and are posted back with the form,
        ' even though the user cannot see the box.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183429, 80, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control965.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control965() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' This literal writes two line breaks and an HTML comment into the response; the comment
        ' is sent to the browser and shows up in the page source.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <!-- Required as an IE11 fix when only two passwords fields are visible on the screen -->" & vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183509, 103, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control IE11PasswordFieldFix.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlIE11PasswordFieldFix() As Global.System.Web.UI.WebControls.TextBox
        ' Builds IE11PasswordFieldFix, a TextBox rendered as a password input that is present in
        ' the page but hidden by style.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' IE11PasswordFieldFix is bound to the page field before configuration, like every other
        ' TextBox in this class.
        Me.IE11PasswordFieldFix = ctrl

        ' The skin goes on first so that the width, text mode and style attribute set afterwards
        ' override whatever it supplies.
        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' IE11PasswordFieldFix
        ' 
        ctrl.ID = "IE11PasswordFieldFix"

        ' 
        ' IE11PasswordFieldFix
        ' 
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ' 
        ' IE11PasswordFieldFix
        ' 
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password

        ' 
        ' IE11PasswordFieldFix
        ' 
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        ' After configuration the control is a 300-pixel password-mode input hidden with display:
        ' none; it still renders an input element, but in password mode a TextBox does not write
        ' its Text back into the page.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183612, 125, false})
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control966.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control966() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' This literal writes a space, an HTML comment closing the hidden-fields block and some
        ' whitespace; like the other literals it goes to the response as-is.
        ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "        " & vbCrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183737, 49, true})
        Return ctrl
    End Function

    '''<summary>
    '''Control Title_RequiredFieldValidator.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitle_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ' Builds Title_RequiredFieldValidator, which checks the control whose ID is Title_Field.
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        ' The field is bound before configuration, so code calling Validate or reading IsValid
        ' through Title_RequiredFieldValidator works on this configured validator.
        Me.Title_RequiredFieldValidator = ctrl

        ' The skin is applied before ControlToValidate, Display and ErrorMessage are set, so those
        ' explicit values win over any skin settings.
        ctrl.ApplyStyleSheetSkin(Me)

        ' 
        ' Title_RequiredFieldValidator
        ' 
        ctrl.ID = "Title_RequiredFieldValidator"

        ' 
        ' Title_RequiredFieldValidator
        ' 
        ctrl.ControlToValidate = "Title_Field"

        ' 
        ' Title_RequiredFieldValidator
        ' 
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None

        ' 
        ' Title_RequiredFieldValidator
        ' 
        ctrl.ErrorMessage = "Title is a required field"

        ' ControlToValidate names Title_Field by ID, so a control with that ID must exist in the
        ' same naming container or validation fails with an exception. A RequiredFieldValidator
        ' trims the value and compares it with InitialValue, which is empty by default, so a title
        ' of "   " fails just like an empty one. With Display None nothing is shown next to the
        ' field, and the ErrorMessage text appears only where the page lists validator messages.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183786, 194, false})
        ' The validator returned here is the same object held in Title_RequiredFieldValidator.
        Return ctrl
    End Function
End Class
End Namespace
