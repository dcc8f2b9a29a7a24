Option Strict On
Option Explicit On

Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the hour entry "08" for the check-in hour list. Each single-item builder in this
    ''' class follows the same steps: create the item, apply the page's stylesheet skin, then set
    ''' its own properties and return it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control623() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before Text and Value are set. Property values assigned afterwards
        ' therefore take precedence over anything the page's stylesheet theme supplies for this
        ' control type. Moving this call below the assignments would let the skin override them.
        item.ApplyStyleSheetSkin(Me)
        ' Text and Value hold the same two-digit string. Code that reads the selected Value gets
        ' the zero-padded form, such as "08", and must parse it to get the number 8.
        item.Text = "08"
        item.Value = "08"
        ' Hands the finished item to the page inspector hook together with a null and fixed
        ' numbers, just before it is returned. Every builder here makes this call with the built
        ' control as the first array element.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 141698, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Same steps as the "08" builder; this one yields hour "09", which becomes the tenth entry
    ''' added to the hour list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control624() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 141792, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Yields hour "10", added eleventh. Its Text and Value match those of the minute entry "10",
    ''' but it belongs to the separate hour collection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control625() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 141886, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Yields hour "11", added as the twelfth hour entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control626() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 141980, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Yields hour "12", added as the thirteenth hour entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control627() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142074, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Yields hour "13", added fourteenth. The hour values shown run past 12, so the list uses a
    ''' 24-hour scale.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control628() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142168, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control629() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142262, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Yields hour "15", added as the sixteenth entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control630() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142356, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control631() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142450, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control632() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142544, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control633() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142638, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Yields hour "19", added as the twentieth entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control634() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142732, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142826, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control636() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 142920, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control637() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 143014, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Yields hour "23", the last entry added to the hour list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control638() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 143108, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the hour combo's item collection in a fixed order. Each item is added in the order its
    ''' builder is called, so that order is the order shown in the drop-down. For the builders
    ''' shown, the nth item added carries hour n − 1. For example, item9 is "08" and item24 is "23".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control614(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' The first eight entries come from the builders numbered 615 to 622. Their text comes
        ' from those builders, not from this method.
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control615()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control616()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control617()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control618()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control619()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control620()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control621()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control622()
        __ctrl.Add(item8)
        ' From here on, each call pairs with one of the builders above, so reordering these pairs
        ' reorders the visible hours.
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control623()
        __ctrl.Add(item9)
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control624()
        __ctrl.Add(item10)
        Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control625()
        __ctrl.Add(item11)
        Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control626()
        __ctrl.Add(item12)
        Dim item13 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control627()
        __ctrl.Add(item13)
        Dim item14 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control628()
        __ctrl.Add(item14)
        Dim item15 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control629()
        __ctrl.Add(item15)
        Dim item16 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control630()
        __ctrl.Add(item16)
        Dim item17 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control631()
        __ctrl.Add(item17)
        Dim item18 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control632()
        __ctrl.Add(item18)
        Dim item19 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control633()
        __ctrl.Add(item19)
        Dim item20 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control634()
        __ctrl.Add(item20)
        Dim item21 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control635()
        __ctrl.Add(item21)
        Dim item22 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control636()
        __ctrl.Add(item22)
        Dim item23 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control637()
        __ctrl.Add(item23)
        ' The twenty-fourth and final Add; after this the collection holds 24 entries.
        Dim item24 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control638()
        __ctrl.Add(item24)
    End Sub

    ''' <summary>
    ''' Creates the check-in hour combo box, stores it in the page's CheckInHour field, styles and
    ''' sizes it, then fills its items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckInHour() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before any configuration. CheckInHour refers to this instance from
        ' the start, and every later property change applies to the same object the field exposes.
        CheckInHour = combo
        ' The skin is applied before ID, Skin, widths and CSS class are set, so these explicit
        ' values win over stylesheet theme values.
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "CheckInHour"
        combo.Skin = "Metro"
        ' Unit is a structure. Reassigning size afterwards for the drop-down width leaves the
        ' 45-pixel Width already copied into the combo unchanged.
        Dim size As New WebControls.Unit(45.0R, WebControls.UnitType.Pixel)
        combo.Width = size
        size = New WebControls.Unit(280.0R, WebControls.UnitType.Pixel)
        ' The drop-down panel is 280 pixels wide, much wider than the 45-pixel box. It also
        ' carries the "multipleRowsColumns" CSS class set on the next line.
        combo.DropDownWidth = size
        combo.DropDownCssClass = "multipleRowsColumns"
        ' Items are added only after the combo is fully configured. They go into combo.Items, so
        ' the combo owns them from this point.
        __BuildControl__control614(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 140695, 2571, False})
        Return combo
    End Function

    ''' <summary>
    ''' Static markup placed after the hour combo: the "Hour(s)" label, wrapped in non-breaking
    ''' spaces and whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control639() As LiteralControl
        ' LiteralControl writes this text as-is, so the &nbsp; entities reach the browser
        ' unescaped.
        Dim literal As New LiteralControl(vbCrLf & "                                    &nbsp;Hour(s)&nbsp;" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143266, 103, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the minute entry "00". It is the only minute builder that marks its item Selected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control641() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        ' Among builders 641 to 652, only this item sets Selected, so the minute list starts on
        ' "00" unless other code changes the selection. The page text later says that 00:00
        ' disables automatic check-in.
        item.Selected = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 143619, 64, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute entry "05"; the minute values step by five from here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control642() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 143737, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute entry "10", the third item added to the minute list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control643() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 143839, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control644() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 143941, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control645() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144043, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control646() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25"
        item.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144145, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute entry "30", the seventh item added, since (7 − 1) × 5 = 30.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control647() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144247, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control648() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144349, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute entry "40", the ninth item added.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control649() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144451, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control650() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144553, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control651() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144655, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Minute entry "55", the twelfth and last minute item. No minute value between 55 and 60 can
    ''' be chosen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control652() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144757, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the minute combo's collection with twelve entries in five-minute steps. The kth item
    ''' added has the value (k − 1) × 5 as two digits. For example, item8 gives (8 − 1) × 5 = 35,
    ''' which is "35".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control640(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Added first, so the pre-selected "00" entry is also the first one shown.
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control641()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control642()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control643()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control644()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control645()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control646()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control647()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control648()
        __ctrl.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control649()
        __ctrl.Add(item9)
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control650()
        __ctrl.Add(item10)
        Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control651()
        __ctrl.Add(item11)
        Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control652()
        __ctrl.Add(item12)
    End Sub

    ''' <summary>
    ''' Creates the check-in minute combo box, stores it in CheckInMin, and configures it exactly
    ''' like the hour combo: Metro skin, 45-pixel box, 280-pixel drop-down, same CSS class. It then
    ''' fills the twelve minute items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckInMin() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before configuration, as in the hour builder, so CheckInMin and
        ' the returned control are the same object.
        CheckInMin = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "CheckInMin"
        combo.Skin = "Metro"
        ' The width Unit is set first and then reused for the drop-down width; as a structure, it
        ' is copied on each assignment.
        Dim size As New WebControls.Unit(45.0R, WebControls.UnitType.Pixel)
        combo.Width = size
        size = New WebControls.Unit(280.0R, WebControls.UnitType.Pixel)
        combo.DropDownWidth = size
        combo.DropDownCssClass = "multipleRowsColumns"
        ' The minute items are attached last, after the skin and sizing are set.
        __BuildControl__control640(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 143369, 1562, False})
        Return combo
    End Function

    ''' <summary>
    ''' Static markup following the minute combo. It holds the "Minute(s)" label and the 00:00 note,
    ''' closes the check-in table cell and row, and opens a "Password Export" row. That row ends
    ''' inside an open third cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control653() As LiteralControl
        ' The markup is unbalanced on purpose: it leaves a <td> open. It forms valid HTML only
        ' when the AllowExport checkbox and the closing literal render directly after it, in that
        ' order.
        Dim literal As New LiteralControl(vbCrLf & "                                    &nbsp;Minute(s)" & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                 Setting to 00:00 will disable automatic check-in." & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td style=""height: 25px;"">Password Export</td>" & vbCrLf &
            "                             <td style=""height: 25px;"">&nbsp;&nbsp;</td>" & vbCrLf &
            "                             <td style=""height: 25px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144931, 526, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the AllowExport checkbox, stores it in the AllowExport field, and sets it checked by
    ''' default. It renders inside the table cell opened by the preceding literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowExport() As WebControls.CheckBox
        Dim box As New WebControls.CheckBox()
        ' The field is assigned before the skin and properties are applied, matching the other
        ' control builders.
        AllowExport = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AllowExport"
        ' Checked = True is only the initial state. On a postback, the checkbox takes its state
        ' from the posted form data, so an unticked box posts nothing and ends up unchecked.
        box.Checked = True
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 145457, 63, False})
        Return box
    End Function

    ''' <summary>
    ''' Static markup right after the checkbox: its label text, then closing tags for the cell, row,
    ''' table and div. These close what the earlier literal opened.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control654() As LiteralControl
        ' The leading space separates the checkbox from its label "Allow this Password to be
        ' Exported".
        Dim literal As New LiteralControl(" Allow this Password to be Exported</td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                     </table>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 145520, 154, True})
        Return literal
    End Function

    ''' <summary>
    ''' Static markup holding a line break and whitespace, rendered before the Image5 control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control655() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                         <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 145778, 59, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the Image5 image control, stores it in the Image5 field, and points it at the red
    ''' information icon with bottom alignment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As WebControls.Image
        Dim picture As New WebControls.Image()
        Image5 = picture
        picture.ApplyStyleSheetSkin(Me)
        picture.ID = "Image5"
        ' The "~/" prefix is resolved against the application root when the page renders. The icon
        ' path therefore works from any folder depth, including this page's passwords/Shared
        ' location.
        picture.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines the image's bottom up with the lowest element on the text line, keeping
        ' the 16-pixel icon level with the text next to it.
        picture.ImageAlign = WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {picture, Nothing, 145837, 99, False})
        Return picture
    End Function
End Class
End Namespace
