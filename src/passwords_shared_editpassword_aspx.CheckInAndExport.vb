Option Strict On
Option Explicit On

Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control623() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 141698
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control624() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 141792
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control625() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 141886
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control626() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 141980
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control627() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142074
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control628() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142168
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control629() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142262
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control630() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142356
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control631() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142450
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control632() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142544
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control633() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142638
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control634() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142732
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142826
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control636() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 142920
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control637() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 143014
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control638() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 143108
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control614(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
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
        Dim item24 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control638()
        __ctrl.Add(item24)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckInHour() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        CheckInHour = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "CheckInHour"
        combo.Skin = "Metro"
        Dim size As New WebControls.Unit(45.0R, WebControls.UnitType.Pixel)
        combo.Width = size
        size = New WebControls.Unit(280.0R, WebControls.UnitType.Pixel)
        combo.DropDownWidth = size
        combo.DropDownCssClass = "multipleRowsColumns"
        __BuildControl__control614(combo.Items)
        Dim traceData(4) As Object
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 140695
        traceData(3) = 2571
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control639() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    &nbsp;Hour(s)&nbsp;" & vbCrLf & "                                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 143266
        traceData(3) = 103
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control641() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        item.Selected = True
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 143619
        traceData(3) = 64
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control642() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 143737
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control643() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 143839
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control644() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 143941
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control645() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144043
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control646() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "25"
        item.Value = "25"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144145
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control647() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144247
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control648() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "35"
        item.Value = "35"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144349
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control649() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144451
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control650() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "45"
        item.Value = "45"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144553
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control651() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144655
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control652() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "55"
        item.Value = "55"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 144757
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control640(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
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

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckInMin() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        CheckInMin = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "CheckInMin"
        combo.Skin = "Metro"
        Dim size As New WebControls.Unit(45.0R, WebControls.UnitType.Pixel)
        combo.Width = size
        size = New WebControls.Unit(280.0R, WebControls.UnitType.Pixel)
        combo.DropDownWidth = size
        combo.DropDownCssClass = "multipleRowsColumns"
        __BuildControl__control640(combo.Items)
        Dim traceData(4) As Object
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 143369
        traceData(3) = 1562
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control653() As LiteralControl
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
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 144931
        traceData(3) = 526
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowExport() As WebControls.CheckBox
        Dim box As New WebControls.CheckBox()
        AllowExport = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AllowExport"
        box.Checked = True
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 145457
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control654() As LiteralControl
        Dim literal As New LiteralControl(" Allow this Password to be Exported</td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                     </table>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                     ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 145520
        traceData(3) = 154
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control655() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                         <br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 145778
        traceData(3) = 59
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As WebControls.Image
        Dim picture As New WebControls.Image()
        Image5 = picture
        picture.ApplyStyleSheetSkin(Me)
        picture.ID = "Image5"
        picture.ImageUrl = "~/images/red-info-16.png"
        picture.ImageAlign = WebControls.ImageAlign.AbsBottom
        Dim traceData(4) As Object
        traceData(0) = picture
        traceData(1) = Nothing
        traceData(2) = 145837
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return picture
    End Function
End Class
End Namespace
