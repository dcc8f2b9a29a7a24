Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the hour entry "03". __BuildControl__control675 adds it fourth, after the "00", "01"
    ''' and "02" entries, so it lands at Items(3) of AG_HourRadComboBox and its index equals its
    ''' hour number.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control679() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' A fresh item is made on every call, so each run of __BuildControl__control675 fills its
        ' collection with new objects instead of sharing one item between lists.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' The page's style sheet theme is applied before Text and Value are set. These explicit
        ' settings are therefore written last and win over any themed values for the same
        ' properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value hold the same two-character string, so the shown label and the posted
        ' value always agree. Reading the value back gives "03", and Integer.Parse("03") yields 3.
        __ctrl.Text = "03"
        __ctrl.Value = "03"

        ' The item is passed with its trace data. Every element builder in this file passes False
        ' as the last argument, while the plain-text Hour literal passes True.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152429, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "04", added fifth by __BuildControl__control675, so it sits at Items(4).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control680() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152519, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "05". Each hour builder repeats the same steps (new item, theme, text, value) and
    ''' differs only in the string and the trace numbers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control681() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152609, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "06", at Items(6).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control682() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152699, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "07", at Items(7); like every entry, its text is zero-padded to two characters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control683() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152789, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "08". The leading zero does not change numeric parsing: Integer.Parse("08")
    ''' returns 8, so code converting the value gets the plain hour.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control684() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152879, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control685() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152969, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "10". Because every value has exactly two characters, ordinal string comparison
    ''' puts "09" before "10", the same order as the numbers; without the padding, "9" would sort
    ''' after "10".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control686() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153059, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control687() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153149, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "12", the midpoint of the 24 entries. On this 24-hour scale "12" is a single
    ''' value, and "00" covers the other end of the day.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control688() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153239, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "13". The list runs on a 24-hour clock, so afternoon hours keep distinct values
    ''' instead of repeating "01" to "11".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control689() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"
        __ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153329, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control690() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153419, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "15", at Items(15). Its string equals the one built by
    ''' __BuildControl__control717, but the two objects are separate and go into different lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control691() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153509, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control692() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"
        __ctrl.Value = "16"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153599, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control693() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"
        __ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153689, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control694() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"
        __ctrl.Value = "18"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153779, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control695() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"
        __ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153869, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control696() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"
        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153959, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control697() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"
        __ctrl.Value = "21"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154049, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control698() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"
        __ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154139, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Hour entry "23", the last one added, at Items(23). With "00" at Items(0), the combo holds 24
    ''' entries in all.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control699() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23"
        __ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154229, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the hour combo's item collection. The 24 Add calls run in hour order from "00" to
    ''' "23", and the order of Add sets both the display order and each item's index. Moving or
    ''' dropping one line shifts every entry after it and breaks the match between index and hour.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control675(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' __BuildControl__control676 to __BuildControl__control678 supply "00", "01" and "02"; the
        ' remaining 21 builders, __BuildControl__control679 to __BuildControl__control699, supply
        ' "03" to "23".
        __ctrl.Add(Me.__BuildControl__control676())
        __ctrl.Add(Me.__BuildControl__control677())
        __ctrl.Add(Me.__BuildControl__control678())
        __ctrl.Add(Me.__BuildControl__control679())
        __ctrl.Add(Me.__BuildControl__control680())
        __ctrl.Add(Me.__BuildControl__control681())
        __ctrl.Add(Me.__BuildControl__control682())
        __ctrl.Add(Me.__BuildControl__control683())
        __ctrl.Add(Me.__BuildControl__control684())
        __ctrl.Add(Me.__BuildControl__control685())
        __ctrl.Add(Me.__BuildControl__control686())
        __ctrl.Add(Me.__BuildControl__control687())
        __ctrl.Add(Me.__BuildControl__control688())
        __ctrl.Add(Me.__BuildControl__control689())
        __ctrl.Add(Me.__BuildControl__control690())
        __ctrl.Add(Me.__BuildControl__control691())
        __ctrl.Add(Me.__BuildControl__control692())
        __ctrl.Add(Me.__BuildControl__control693())
        __ctrl.Add(Me.__BuildControl__control694())
        __ctrl.Add(Me.__BuildControl__control695())
        __ctrl.Add(Me.__BuildControl__control696())
        __ctrl.Add(Me.__BuildControl__control697())
        __ctrl.Add(Me.__BuildControl__control698())
        __ctrl.Add(Me.__BuildControl__control699())

    End Sub

    ''' <summary>
    ''' Creates the hour picker, sets its size and skin, and then fills it with the 24 hour entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAG_HourRadComboBox() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox

        ' The page field is set before any property, so the field and the returned control are the
        ' same object from the start. Later page code reaching AG_HourRadComboBox sees these
        ' settings and items.
        Me.AG_HourRadComboBox = __ctrl
        ' The theme is applied ahead of ID, Skin and the sizes so that these explicit settings
        ' override any themed ones.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AG_HourRadComboBox"
        __ctrl.Skin = "Metro"
        ' A 45 px box only has to show two digits, while the 280 px drop-down width gives the open
        ' list far more room. The multipleRowsColumns class names the CSS rule applied to that
        ' open list.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        ' Items are filled last, straight into the combo's own Items collection rather than a
        ' temporary list.
        Me.__BuildControl__control675(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 151925, 2454, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the static text shown after the hour picker.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control700() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The string carries a line break, indentation and the word "Hour" wrapped in non-breaking
        ' spaces, and it is emitted as is. The &nbsp; entities keep a gap on both sides of the
        ' word that HTML whitespace collapsing would otherwise shrink.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                &nbsp;Hour&nbsp;" & vbCrLf & "                                        ")

        ' Unlike the element builders, this literal passes True as the last trace argument.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154379, 92, True)
        Return __ctrl

    End Function

    ''' <summary>
    ''' Starts a second list of two-digit values at "00". It is built the same way as the hour
    ''' entries but from separate objects, so it never shares an item with AG_HourRadComboBox.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control702() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154723, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Value "01", the second entry of this second list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control703() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154821, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control704() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154919, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Value "03" repeats an hour-list value, yet this item is its own instance, separate from the
    ''' one made by __BuildControl__control679.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control705() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155017, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control706() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155115, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control707() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155213, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control708() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155311, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control709() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155409, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control710() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155507, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control711() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155605, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Value "10". As in the hour list, the fixed two-character form keeps string order and numeric
    ''' order the same.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control712() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155703, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control713() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155801, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control714() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155899, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control715() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"
        __ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155997, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control716() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156095, 48, False)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Value "15", the highest entry in this series built here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control717() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156193, 48, False)

        Return __ctrl

    End Function

End Class
End Namespace
