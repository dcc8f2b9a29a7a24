' Builds a run of fixed drop-down entries for a page partial class. Each private builder function
' makes one new RadComboBoxItem, applies the page's stylesheet skin to it, sets its Text and Value
' to the same two-digit number, passes it to __PageInspector_SetTraceData and returns it.
' __BuildControl__control798 takes an item collection from its caller and fills it by calling
' sixty builders in a fixed sequence, adding each result before calling the next, so the call
' order sets the entry order. The builders keep no state between calls, and the only object they
' share is the page instance, passed as Me for skinning and tracing.
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits passwords_Shared_editpassword

    ''' <summary>
    ''' The attribute marks the method as non-user code, so a debugger set to Just My Code steps
    ''' over it. Builders control824 through control858 form a run of thirty-five functions with the
    ''' same shape. The value rises by one with the builder number and always equals that number
    ''' minus 799: control824 gives "25" (824 - 799 = 25) and control858 gives "59" (858 - 799 =
    ''' 59).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control824() As RadComboBoxItem
        ' Each call creates a fresh item and nothing is cached. Calling the same builder twice
        ' therefore yields two distinct objects that carry the same Text and Value.
        Dim __ctrl As New RadComboBoxItem()
        ' The skin is applied before Text and Value are assigned. Whatever the page's stylesheet
        ' theme sets on the item, the assignments that follow win for those two properties. Moving
        ' this call below them would reverse that order of precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value hold the same two-digit string, so the number shown is the number posted
        ' back. For example, "25" reads back as "25" and parses straight to 25.
        __ctrl.Text = "25"
        __ctrl.Value = "25"
        ' The new item is handed over in an array whose other elements are the same in every
        ' builder except the third. That third element differs from one builder to the next, so a
        ' traced entry can be told apart by it.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168351, 48, False})
        ' The item is returned unattached. It joins a list only when the caller adds it, which
        ' control798 does immediately after each call.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same steps as control824, one value higher. Changing the text here without changing the
    ''' value would break the match between the number shown and the number posted back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control825() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Every value in this run has exactly two digits. Plain string order therefore agrees with
        ' numeric order: "26" sorts before "31" both as text and as a number.
        __ctrl.Text = "26"
        __ctrl.Value = "26"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168449, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control826() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "27"
        __ctrl.Value = "27"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168547, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control827() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "28"
        __ctrl.Value = "28"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168645, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control828() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "29"
        __ctrl.Value = "29"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168743, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control829() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "30" comes from control829 (829 - 799 = 30). It is added as __ctrl31 in control798, so
        ' it lands at zero-based index 30 if the collection started empty.
        __ctrl.Text = "30"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168841, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control830() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "31"
        __ctrl.Value = "31"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 168939, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control831() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "32"
        __ctrl.Value = "32"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169037, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control832() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "33"
        __ctrl.Value = "33"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169135, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control833() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value are string literals, not numbers. Any code that compares them numerically
        ' must parse them first, and "34" parses to 34 with no leading-zero handling needed.
        __ctrl.Text = "34"
        __ctrl.Value = "34"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169233, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control834() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "35"
        __ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169331, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control835() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "36"
        __ctrl.Value = "36"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169429, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control836() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "37"
        __ctrl.Value = "37"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169527, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control837() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "38"
        __ctrl.Value = "38"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169625, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control838() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "39"
        __ctrl.Value = "39"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169723, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control839() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "40" comes from control839 and is added as __ctrl41, so it sits at zero-based index 40
        ' when the list began empty.
        __ctrl.Text = "40"
        __ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169821, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control840() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "41"
        __ctrl.Value = "41"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 169919, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control841() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "42"
        __ctrl.Value = "42"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170017, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control842() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "43"
        __ctrl.Value = "43"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170115, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control843() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "44"
        __ctrl.Value = "44"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170213, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control844() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "45"
        __ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170311, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control845() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "46"
        __ctrl.Value = "46"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170409, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control846() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "47"
        __ctrl.Value = "47"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170507, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control847() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "48"
        __ctrl.Value = "48"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170605, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control848() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "49"
        __ctrl.Value = "49"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170703, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control849() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "50" comes from control849 (849 - 799 = 50). It is added as __ctrl51, which makes it the
        ' fifty-first item appended by control798.
        __ctrl.Text = "50"
        __ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170801, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control850() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "51"
        __ctrl.Value = "51"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170899, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control851() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "52"
        __ctrl.Value = "52"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 170997, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control852() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "53"
        __ctrl.Value = "53"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 171095, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control853() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "54"
        __ctrl.Value = "54"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 171193, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control854() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "55"
        __ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 171291, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control855() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "56"
        __ctrl.Value = "56"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 171389, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control856() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "57"
        __ctrl.Value = "57"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 171487, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control857() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "58"
        __ctrl.Value = "58"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 171585, 48, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control858() As RadComboBoxItem
        Dim __ctrl As New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "59" is the highest value in this run and comes from the last builder that control798
        ' calls. It therefore ends up as the final entry that method appends.
        __ctrl.Text = "59"
        __ctrl.Value = "59"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 171683, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The collection comes from the caller; this method neither creates nor clears it. It appends
    ''' sixty items, each from a separate builder call, so any items already present stay ahead of
    ''' the new ones. The calls are strictly sequential: each builder runs, and its result is added
    ''' before the next builder is called.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control798(ByVal __ctrl As RadComboBoxItemCollection)
        ' Each local from __ctrl1 to __ctrl60 is used exactly once, to carry one builder's result
        ' into Add. Local __ctrlN always comes from control(798 + N).
        Dim __ctrl1 As RadComboBoxItem = Me.__BuildControl__control799()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As RadComboBoxItem = Me.__BuildControl__control800()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As RadComboBoxItem = Me.__BuildControl__control801()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As RadComboBoxItem = Me.__BuildControl__control802()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As RadComboBoxItem = Me.__BuildControl__control803()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As RadComboBoxItem = Me.__BuildControl__control804()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As RadComboBoxItem = Me.__BuildControl__control805()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As RadComboBoxItem = Me.__BuildControl__control806()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As RadComboBoxItem = Me.__BuildControl__control807()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As RadComboBoxItem = Me.__BuildControl__control808()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As RadComboBoxItem = Me.__BuildControl__control809()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As RadComboBoxItem = Me.__BuildControl__control810()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As RadComboBoxItem = Me.__BuildControl__control811()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As RadComboBoxItem = Me.__BuildControl__control812()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As RadComboBoxItem = Me.__BuildControl__control813()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As RadComboBoxItem = Me.__BuildControl__control814()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As RadComboBoxItem = Me.__BuildControl__control815()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As RadComboBoxItem = Me.__BuildControl__control816()
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As RadComboBoxItem = Me.__BuildControl__control817()
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As RadComboBoxItem = Me.__BuildControl__control818()
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As RadComboBoxItem = Me.__BuildControl__control819()
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As RadComboBoxItem = Me.__BuildControl__control820()
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As RadComboBoxItem = Me.__BuildControl__control821()
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As RadComboBoxItem = Me.__BuildControl__control822()
        __ctrl.Add(__ctrl24)
        Dim __ctrl25 As RadComboBoxItem = Me.__BuildControl__control823()
        __ctrl.Add(__ctrl25)
        ' __ctrl26 comes from control824 and carries "25". For this and every later local, the
        ' value is N - 1 for __ctrlN. If the collection arrives empty, that is also its zero-based
        ' index, so index 25 holds "25".
        Dim __ctrl26 As RadComboBoxItem = Me.__BuildControl__control824()
        __ctrl.Add(__ctrl26)
        Dim __ctrl27 As RadComboBoxItem = Me.__BuildControl__control825()
        __ctrl.Add(__ctrl27)
        Dim __ctrl28 As RadComboBoxItem = Me.__BuildControl__control826()
        __ctrl.Add(__ctrl28)
        Dim __ctrl29 As RadComboBoxItem = Me.__BuildControl__control827()
        __ctrl.Add(__ctrl29)
        Dim __ctrl30 As RadComboBoxItem = Me.__BuildControl__control828()
        __ctrl.Add(__ctrl30)
        Dim __ctrl31 As RadComboBoxItem = Me.__BuildControl__control829()
        __ctrl.Add(__ctrl31)
        Dim __ctrl32 As RadComboBoxItem = Me.__BuildControl__control830()
        __ctrl.Add(__ctrl32)
        Dim __ctrl33 As RadComboBoxItem = Me.__BuildControl__control831()
        __ctrl.Add(__ctrl33)
        Dim __ctrl34 As RadComboBoxItem = Me.__BuildControl__control832()
        __ctrl.Add(__ctrl34)
        Dim __ctrl35 As RadComboBoxItem = Me.__BuildControl__control833()
        __ctrl.Add(__ctrl35)
        Dim __ctrl36 As RadComboBoxItem = Me.__BuildControl__control834()
        __ctrl.Add(__ctrl36)
        Dim __ctrl37 As RadComboBoxItem = Me.__BuildControl__control835()
        __ctrl.Add(__ctrl37)
        Dim __ctrl38 As RadComboBoxItem = Me.__BuildControl__control836()
        __ctrl.Add(__ctrl38)
        Dim __ctrl39 As RadComboBoxItem = Me.__BuildControl__control837()
        __ctrl.Add(__ctrl39)
        ' __ctrl40 comes from control838 and holds "39". With an initially empty collection, it is
        ' the item at zero-based index 39, matching its value.
        Dim __ctrl40 As RadComboBoxItem = Me.__BuildControl__control838()
        __ctrl.Add(__ctrl40)
        Dim __ctrl41 As RadComboBoxItem = Me.__BuildControl__control839()
        __ctrl.Add(__ctrl41)
        Dim __ctrl42 As RadComboBoxItem = Me.__BuildControl__control840()
        __ctrl.Add(__ctrl42)
        Dim __ctrl43 As RadComboBoxItem = Me.__BuildControl__control841()
        __ctrl.Add(__ctrl43)
        Dim __ctrl44 As RadComboBoxItem = Me.__BuildControl__control842()
        __ctrl.Add(__ctrl44)
        Dim __ctrl45 As RadComboBoxItem = Me.__BuildControl__control843()
        __ctrl.Add(__ctrl45)
        Dim __ctrl46 As RadComboBoxItem = Me.__BuildControl__control844()
        __ctrl.Add(__ctrl46)
        Dim __ctrl47 As RadComboBoxItem = Me.__BuildControl__control845()
        __ctrl.Add(__ctrl47)
        Dim __ctrl48 As RadComboBoxItem = Me.__BuildControl__control846()
        __ctrl.Add(__ctrl48)
        Dim __ctrl49 As RadComboBoxItem = Me.__BuildControl__control847()
        __ctrl.Add(__ctrl49)
        Dim __ctrl50 As RadComboBoxItem = Me.__BuildControl__control848()
        __ctrl.Add(__ctrl50)
        Dim __ctrl51 As RadComboBoxItem = Me.__BuildControl__control849()
        __ctrl.Add(__ctrl51)
        Dim __ctrl52 As RadComboBoxItem = Me.__BuildControl__control850()
        __ctrl.Add(__ctrl52)
        Dim __ctrl53 As RadComboBoxItem = Me.__BuildControl__control851()
        __ctrl.Add(__ctrl53)
        Dim __ctrl54 As RadComboBoxItem = Me.__BuildControl__control852()
        __ctrl.Add(__ctrl54)
        Dim __ctrl55 As RadComboBoxItem = Me.__BuildControl__control853()
        __ctrl.Add(__ctrl55)
        Dim __ctrl56 As RadComboBoxItem = Me.__BuildControl__control854()
        __ctrl.Add(__ctrl56)
        Dim __ctrl57 As RadComboBoxItem = Me.__BuildControl__control855()
        __ctrl.Add(__ctrl57)
        Dim __ctrl58 As RadComboBoxItem = Me.__BuildControl__control856()
        __ctrl.Add(__ctrl58)
        Dim __ctrl59 As RadComboBoxItem = Me.__BuildControl__control857()
        __ctrl.Add(__ctrl59)
        ' __ctrl60 from control858 adds "59", the final entry. There is no Try block, so if any
        ' builder or Add throws, the items already added stay in the collection and the remaining
        ' builders are never called.
        Dim __ctrl60 As RadComboBoxItem = Me.__BuildControl__control858()
        __ctrl.Add(__ctrl60)
    End Sub
End Class
End Namespace
