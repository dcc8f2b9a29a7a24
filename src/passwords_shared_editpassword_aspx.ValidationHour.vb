Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControl__control785 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control785() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds one dropdown entry whose visible text and submitted value are both "12". The
        ' builders after it differ only in that string and in the fixed numbers passed to the
        ' trace call. A change to the shape of one entry has to be repeated in every sibling to
        ' keep the list uniform.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied before Text and Value are assigned, so the explicit assignments
        ' below take precedence over anything the page's style sheet skin supplies for this item
        ' type.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ' Value is kept identical to Text. Reading the selected value therefore gives back the
        ' same two-character string the user saw, here "12", with no mapping step.
        ctrl.Value = "12"
        ' The item is passed to __PageInspector_SetTraceData only after its Text and Value are
        ' set, so the recorded object is the finished item. The numbers in the array are passed as
        ' they stand.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164416, 48, false})
        ' The new item is returned unattached. The caller decides which collection it joins, which
        ' is why each builder makes a fresh instance on every call.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control786 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control786() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Same pattern as the "12" builder, for "13". Two calls give two separate items, so the
        ' same builder can fill more than one list.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value both carry the two-digit string, so a selection of this entry posts back
        ' "13".
        ctrl.Text = "13"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164506, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control787 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control787() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "14" entry in the same shape as its neighbours.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164596, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control788 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control788() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "15" entry. Only the string and the trace numbers change from the previous
        ' builder.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164686, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control789 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control789() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "16" entry, following the same create, skin, set text and value, trace,
        ' return order.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164776, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control790 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control790() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "17" entry with matching Text and Value.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164866, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control791 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control791() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "18" entry. Skinning still comes before the text assignment so the explicit
        ' values stay in effect.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164956, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control792 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control792() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "19" entry. The value string matches its text exactly.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165046, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control793 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control793() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "20" entry, the first of this run whose string starts with "2".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165136, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control794 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control794() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "21" entry with the same construction order as the others.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165226, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control795 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control795() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "22" entry.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165316, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control796 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control796() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the "23" entry, the last of this run. The caller adds it as the final item of the
        ' hour list.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165406, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control772 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control772(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Fills the passed collection with 24 items, one per builder, in the order written. The
        ' Add order is the order the entries appear in the dropdown, so moving a pair of lines
        ' moves that entry. The collection comes from the caller, so this method works on whatever
        ' list it is given.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem

        ' Each builder call returns a new item, so no item object is shared between positions or
        ' between lists.
        __ctrl1 = Me.__BuildControl__control773
        ' Add appends at the end, so this first item becomes position one in the list.
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control774
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl3 = Me.__BuildControl__control775
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl4 = Me.__BuildControl__control776
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl5 = Me.__BuildControl__control777
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl6 = Me.__BuildControl__control778
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl7 = Me.__BuildControl__control779
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl8 = Me.__BuildControl__control780
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl9 = Me.__BuildControl__control781
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl10 = Me.__BuildControl__control782
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl11 = Me.__BuildControl__control783
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl12 = Me.__BuildControl__control784
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem

        ' From here on the entries come from the builders above. Positions 13 through 24 get the
        ' texts "12", "13", and so on up to "23".
        __ctrl13 = Me.__BuildControl__control785
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl14 = Me.__BuildControl__control786
        ' Position 14 is the "13" entry. Swapping this call with its neighbour would swap the two
        ' texts in the dropdown.
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl15 = Me.__BuildControl__control787
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl16 = Me.__BuildControl__control788
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl17 = Me.__BuildControl__control789
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl18 = Me.__BuildControl__control790
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl19 = Me.__BuildControl__control791
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl20 = Me.__BuildControl__control792
        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl21 = Me.__BuildControl__control793
        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl22 = Me.__BuildControl__control794
        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl23 = Me.__BuildControl__control795
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl24 = Me.__BuildControl__control796
        ' This is the 24th and final Add, leaving the "23" entry last. A further entry needs its
        ' own builder plus another declare, build and Add trio here.
        __ctrl.Add(__ctrl24)
    End Sub

    '''<summary>
    '''__BuildControlVal_HourRadComboBox builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlVal_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        ' Creates the hour dropdown, records it in the page field, sets its look and sizes, then
        ' fills its items. The finished control goes back to the caller for placement.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        ' The field is assigned right after creation and before any property is set. Page code
        ' reading Val_HourRadComboBox therefore refers to the same instance this method configures
        ' and returns.
        Me.Val_HourRadComboBox = ctrl

        ' The skin is applied first so the explicit ID, Skin, widths and CSS class set below
        ' override any skin defaults.
        ctrl.ApplyStyleSheetSkin(Me)

        ' This fixed ID is how the control is found by name, for example by
        ' FindControl("Val_HourRadComboBox"). Renaming it breaks such lookups.
        ctrl.ID = "Val_HourRadComboBox"
        ' Selects the Telerik skin by name. It is a plain string, so a misspelt name is not caught
        ' when this compiles.
        ctrl.Skin = "Metro"
        ' The closed box is 45 px wide, just enough for a two-character value. Its drop-down panel
        ' is set separately to 280 px.
        ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
        ' The open panel is about six times the box width (280 / 45 ≈ 6.2), so the list can spread
        ' well beyond the closed box.
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        ' Attaches a CSS class to the drop-down panel. Its layout comes from whichever stylesheet
        ' defines "multipleRowsColumns", not from this method.
        ctrl.DropDownCssClass = "multipleRowsColumns"
        ' Items are filled after the visual settings, and the control's own Items collection is
        ' passed in, so the 24 entries belong to this box alone.
        __BuildControl__control772(ctrl.Items)

        ' The trace call comes after the items are added, so the control recorded here already
        ' holds its full list.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163101, 2455, false})

        ' The control is returned rather than added here, so the caller controls where it sits in
        ' the page's control tree.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control797 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control797() As Global.System.Web.UI.LiteralControl
        ' Builds a static text fragment placed beside the dropdown. LiteralControl writes its text
        ' out unchanged, so the markup appears in the response exactly as written.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Browsers collapse the CRLFs and indentation into at most a single space. The &nbsp;
        ' entities always show, so "Hour" appears with a fixed space on each side.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                &nbsp;Hour&nbsp;" & _
            vbCrLf & "                                        ")

        ' This trace call, like the others, receives the control only after its content is fully
        ' set.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165556, 92, true})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control799 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control799() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Starts a second run of entries from "00" to "24", 25 builders in all. Each value is
        ' padded to two characters, so string order matches numeric order, for example "09" sorts
        ' before "10".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The leading zero matters because Text and Value are strings. A comparison against "0" or
        ' "00" is a string comparison, not a numeric one.
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165901, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control800 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control800() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "01" with the same zero-padded text and value.
        ctrl.Text = "01"
        ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165999, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control801 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control801() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "02". It follows the same create, skin, text, value, trace and return order as
        ' every other item builder.
        ctrl.Text = "02"
        ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166097, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control802 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control802() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "03"; the text and value match.
        ctrl.Text = "03"
        ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166195, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control803 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control803() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "04".
        ctrl.Text = "04"
        ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166293, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control804 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control804() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "05". The padding keeps this value the same length as "15" and "23".
        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166391, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control805 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control805() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "06".
        ctrl.Text = "06"
        ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166489, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control806 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control806() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "07".
        ctrl.Text = "07"
        ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166587, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control807 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control807() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "08". As a string it compares below "10" only because of the leading zero.
        ctrl.Text = "08"
        ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166685, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control808 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control808() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "09", the last value in this run that needs padding.
        ctrl.Text = "09"
        ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166783, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control809 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control809() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "10", the first value already two digits long. Every value in this run is still
        ' exactly two characters.
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166881, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control810 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control810() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "11".
        ctrl.Text = "11"
        ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166979, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control811 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control811() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "12". Its text and value equal those of the first "12" builder, but it is a
        ' separate item object.
        ctrl.Text = "12"
        ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167077, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control812 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control812() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "13".
        ctrl.Text = "13"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167175, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control813 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control813() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "14".
        ctrl.Text = "14"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167273, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control814 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control814() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "15".
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167371, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control815 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control815() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "16".
        ctrl.Text = "16"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167469, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control816 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control816() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "17".
        ctrl.Text = "17"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167567, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control817 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control817() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "18".
        ctrl.Text = "18"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167665, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control818 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control818() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "19".
        ctrl.Text = "19"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167763, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control819 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control819() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "20".
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167861, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control820 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control820() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "21".
        ctrl.Text = "21"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167959, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control821 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control821() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "22".
        ctrl.Text = "22"
        ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168057, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control822 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control822() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "23".
        ctrl.Text = "23"
        ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168155, 48, false})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control823 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control823() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Builds "24", the 25th and last value of this run. Its Text and Value match like all the
        ' others.
        ctrl.Text = "24"
        ctrl.Value = "24"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 168253, 48, false})
        ' Returned unattached, like every item builder here. It joins a list only when a caller
        ' adds it.
        Return ctrl
    End Function

End Class
End Namespace
