Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    '''<summary>
    '''__BuildControl__control718 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control718() As Telerik.Web.UI.RadComboBoxItem
        ' The local holds the new item while it is being set up, and the item leaves the method
        ' only through the Return at the end.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' The page's stylesheet-theme skin is applied first. Text and Value are assigned after it,
        ' so they override any skinned values. Moving this call below them would let the skin
        ' overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "16"

        ' Value repeats the displayed text. The selected value read back on the server is
        ' therefore the string "16", which parses to the integer 16; it is text, not a number.
        ctrl.Value = "16"

        ' Passes the finished item to the page-inspector trace hook along with Nothing and literal
        ' arguments. The first literal differs from item to item.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 156291, 48, False)

        ' Nothing in this method adds the item to a combo box; the caller gets a complete item and
        ' decides where it goes.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control719 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control719() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ' Each call creates a new item, so calling this method twice yields two separate objects
        ' that can be changed independently.
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "17"

        ' Text and Value stay identical here too. The "17" item follows the "16" item, and each
        ' later method raises the value by exactly one.
        ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 156389, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control720 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control720() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' The skin is applied before the explicit properties, in the same order as every method in
        ' this file, so a skin setting cannot replace the displayed number.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "18"

        ctrl.Value = "18"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 156487, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control721 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control721() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "19"

        ' All values are two-digit strings, so comparing them as text gives the same order as
        ' comparing them as numbers; "19" sorts before "20" either way.
        ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 156585, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control722 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control722() As Telerik.Web.UI.RadComboBoxItem
        ' Declared without an initial value; it is assigned on the next step, before any use.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' The method suffix minus 718, plus 16, gives the value. For suffix 722 that is 4 plus 16,
        ' which is "20".
        ctrl.Text = "20"

        ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 156683, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control723 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control723() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "21"

        ctrl.Value = "21"

        ' The trace call comes after Text and Value are set and before the return, so the item
        ' passed to it is already fully configured.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 156781, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control724 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control724() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "22"

        ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 156879, 48, False)

        ' The returned item carries "22" as both its label and its posted value; no validation or
        ' range check happens here.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control725 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control725() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "23"

        ' If Text and Value ever diverge, code reading the selected value would no longer see the
        ' number shown on screen, so "23" must appear in both.
        ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 156977, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control726 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control726() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' ApplyStyleSheetSkin receives this page, which supplies the theme that the skin is taken
        ' from.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "24"

        ctrl.Value = "24"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157075, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control727 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control727() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "25"

        ' The value is stored as the string "25"; arithmetic on it needs an explicit conversion to
        ' an integer first.
        ctrl.Value = "25"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157173, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control728 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control728() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ' A fresh instance per call also means that any state set on one returned item does not
        ' carry over to another.
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "26"

        ctrl.Value = "26"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157271, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control729 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control729() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' The label "27" has no leading zero and no suffix; every item in the file uses the bare
        ' number as both text and value.
        ctrl.Text = "27"

        ctrl.Value = "27"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157369, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control730 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control730() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Value "28" continues the unbroken run. There are no gaps or duplicates from "16" through
        ' "58", one item per method.
        ctrl.Text = "28"

        ctrl.Value = "28"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157467, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control731 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control731() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' For suffix 731, 731 minus 718 is 13, and 13 plus 16 is 29, which matches the text set
        ' here.
        ctrl.Text = "29"

        ctrl.Value = "29"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157565, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control732 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control732() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "30"

        ' Adding a single-digit value such as "5" beside these would break the text ordering,
        ' since "5" compares greater than "30" as a string.
        ctrl.Value = "30"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157663, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control733 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control733() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' The skin is applied while the item is still blank, so any text a skin might supply is
        ' replaced by "31" on the next step.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "31"

        ctrl.Value = "31"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157761, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control734 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control734() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "32"

        ctrl.Value = "32"

        ' The first literal here is unique to this item. It is not derived from Text or Value, so
        ' changing the label does not change it.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157859, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control735 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control735() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Text and Value are set from separate literals rather than a shared variable, so editing
        ' one without the other would make them disagree.
        ctrl.Text = "33"

        ctrl.Value = "33"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 157957, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control736 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control736() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "34"

        ctrl.Value = "34"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158055, 48, False)

        ' The caller receives the item for "34"; apart from the trace call, building it touches
        ' only the item itself.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control737 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control737() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "35"

        ' Value "35" is 19 steps of one above the first value, "16", matching this method's
        ' position 19 after control718.
        ctrl.Value = "35"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158153, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control738 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control738() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' Every method repeats the same setup: skin, then text, then value. A change to that setup
        ' must be repeated in all 43 methods to keep the items consistent.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "36"

        ctrl.Value = "36"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158251, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control739 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control739() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' The item for "37" is the middle one of the 43: 21 items come before it and 21 come after
        ' it.
        ctrl.Text = "37"

        ctrl.Value = "37"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158349, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control740 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control740() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "38"

        ' Because the value is text, a string comparison against "38" matches only this item;
        ' "038" or " 38" would not match.
        ctrl.Value = "38"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158447, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control741 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control741() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Text "39" is the whole label; this method sets no tooltip, image or other property
        ' beyond text and value.
        ctrl.Text = "39"

        ctrl.Value = "39"

        ' Trace call for "39". Its first literal is distinct from every other item's, while 48 and
        ' False repeat unchanged.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158545, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control742 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control742() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' For suffix 742, 742 minus 718 is 24, and 24 plus 16 is 40, the label set here.
        ctrl.Text = "40"

        ctrl.Value = "40"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158643, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control743 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control743() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ' A new item is made even though it differs from its neighbours only in the number, since
        ' each call must hand back its own object.
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "41"

        ctrl.Value = "41"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158741, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control744 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control744() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "42"

        ' Text and value are both "42", and parsing either gives the integer 42. Parsing succeeds
        ' for every item in the run, since all are plain digits.
        ctrl.Value = "42"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158839, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control745 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control745() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Forty-three as text and value: 745 minus 718 is 27, and 27 plus 16 is 43.
        ctrl.Text = "43"

        ctrl.Value = "43"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 158937, 48, False)

        ' Returns the "43" item. The method is private and takes no parameters, so its result is
        ' fixed and only code in this class, including its other partial parts, can call it.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control746 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control746() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "44"

        ctrl.Value = "44"

        ' The trace arguments have the same shape for every item: the item, Nothing, two integer
        ' literals and False. Only the first literal changes between items.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159035, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control747 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control747() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Forty-five is the 30th value in the run: 16 plus 29 steps of one.
        ctrl.Text = "45"

        ctrl.Value = "45"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159133, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control748 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control748() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "46"

        ' The value string here is two characters long, like every other, which keeps text order
        ' and numeric order in step.
        ctrl.Value = "46"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159231, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control749 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control749() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ' Creating the item and skinning it are separate steps; the skin call needs the instance
        ' to exist first.
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "47"

        ctrl.Value = "47"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159329, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control750 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control750() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Value "48" comes from suffix 750: 750 minus 718 is 32, and 32 plus 16 gives 48.
        ctrl.Text = "48"

        ctrl.Value = "48"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159427, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control751 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control751() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "49"

        ' If this value were changed to duplicate another item's, two entries would post the same
        ' string and the server could not tell them apart.
        ctrl.Value = "49"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159525, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control752 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control752() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "50"

        ' The value "50" is the 35th of 43, leaving eight more items up to "58".
        ctrl.Value = "50"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159623, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control753 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control753() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "51"

        ctrl.Value = "51"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159721, 48, False)

        ' Returns the configured "51" item. No exception handling is present, so any failure in
        ' the skin or trace call reaches the caller.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control754 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control754() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' For suffix 754, 754 minus 718 is 36, and 36 plus 16 gives the label "52".
        ctrl.Text = "52"

        ctrl.Value = "52"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159819, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control755 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control755() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ' The constructor takes no arguments. The item starts with default properties, and the
        ' following steps overwrite only its text and value.
        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "53"

        ctrl.Value = "53"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 159917, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control756 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control756() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "54"

        ' Keeping Value equal to Text means the "54" a user sees and the "54" posted back are the
        ' same string.
        ctrl.Value = "54"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 160015, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control757 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control757() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Label "55" continues the run; only three items, "56" to "58", follow it.
        ctrl.Text = "55"

        ctrl.Value = "55"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 160113, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control758 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control758() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' Because the skin is applied before the text, a theme can change how the "56" entry looks
        ' but cannot change which number it shows.
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "56"

        ctrl.Value = "56"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 160211, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control759 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control759() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "57"

        ' Value "57" is the next-to-last in the run; the parsed integer from any item lies between
        ' 16 and 58 inclusive.
        ctrl.Value = "57"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 160309, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control760 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control760() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem

        ctrl = New Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ' Last item of the run: 760 minus 718 is 42, and 42 plus 16 gives 58, the largest value
        ' any method here produces.
        ctrl.Text = "58"

        ' Value matches Text for the final item too, so the rule holds for all 43 items without
        ' exception.
        ctrl.Value = "58"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 160407, 48, False)

        ' No method here produces a value above "58"; this return ends the run of 43 items.
        Return ctrl
    End Function

End Class
End Namespace
