' Builds part of an admin settings page that sets a schedule: a minute picker, a list of repeat
' intervals, and the literal HTML between them. Each item factory creates one RadComboBoxItem,
' skins it against the page, sets its display text and value, and hands it to
' __PageInspector_SetTraceData before returning it. __BuildControlAD_MinuteRadComboBox makes the
' minute combo box, stores it in the page field AD_MinuteRadComboBox, and fills its Items through
' __BuildControl__control114, which calls the twelve minute factories in ascending order. The
' interval factories only return items, so whichever caller adds them decides the order they
' appear in.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Returns the first minute choice. Its Text and Value are the same two-digit string, so
        ' what the user sees is exactly what the server reads back.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ' A new item is made on every call, so calling the factory twice never puts one item into
        ' two lists.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' The skin is applied before Text and Value are set, so those explicit assignments win
        ' over anything the page's style sheet skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The value is zero-padded to two digits. Parsing it as a number gives 0, just as "05"
        ' below gives 5.
        ctrl.Text = "00"
        ctrl.Value = "00"
        ' The item and a fixed set of numbers go to __PageInspector_SetTraceData only after the
        ' item is fully configured, so its final text and value are what is passed.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35543, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Second minute choice, five minutes after the first. The steps continue in fives up to
        ' "55", giving twelve choices.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ' The leading zero is kept so every entry in the narrow 45-pixel box has the same
        ' two-character width.
        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35645, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Same pattern for minute "10". Only the string and the trace numbers differ from its
        ' neighbours.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35747, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Minute "15", the quarter-hour mark.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35849, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Minute "20", the fifth entry added.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35951, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Minute "25".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36053, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Minute "30", the half-hour mark. It is the seventh entry added, so it sits at index 6
        ' when the collection starts empty.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30"
        ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36155, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Minute "35".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35"
        ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36257, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Minute "40".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "40"
        ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36359, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Minute "45", the three-quarter mark.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "45"
        ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36461, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Minute "50".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "50"
        ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36563, 48, False})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Last minute choice, "55". The list stops here, so no value the box offers exceeds 59.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "55"
        ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36665, 48, False})


        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the collection it is given with the twelve minute items in the order 00, 05, …, 55.
    ''' Because each factory creates a new item, calling this twice on one collection appends a
    ''' second set of twelve rather than reusing the first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control114(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        ' Each item is created and added right away, so list position follows call order.
        ' Reordering these pairs reorders the dropdown.
        __ctrl1 = Me.__BuildControl__control115

        __ctrl.Add(__ctrl1)


        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control116

        __ctrl.Add(__ctrl2)


        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem

        __ctrl3 = Me.__BuildControl__control117

        __ctrl.Add(__ctrl3)


        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem

        __ctrl4 = Me.__BuildControl__control118

        ' After this add, an initially empty collection holds 00, 05, 10 and 15 at indices 0 to 3.
        __ctrl.Add(__ctrl4)


        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem

        __ctrl5 = Me.__BuildControl__control119

        __ctrl.Add(__ctrl5)


        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem

        __ctrl6 = Me.__BuildControl__control120

        __ctrl.Add(__ctrl6)


        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem

        __ctrl7 = Me.__BuildControl__control121

        __ctrl.Add(__ctrl7)


        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem

        __ctrl8 = Me.__BuildControl__control122

        __ctrl.Add(__ctrl8)


        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem

        __ctrl9 = Me.__BuildControl__control123

        __ctrl.Add(__ctrl9)


        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem

        __ctrl10 = Me.__BuildControl__control124

        __ctrl.Add(__ctrl10)


        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem

        __ctrl11 = Me.__BuildControl__control125

        __ctrl.Add(__ctrl11)


        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem

        __ctrl12 = Me.__BuildControl__control126

        ' After this add, the collection holds twelve more items than on entry. With an empty
        ' collection, as from a new combo box, index 11 is "55".
        __ctrl.Add(__ctrl12)

    End Sub

    '''<summary>
    '''__BuildControlAD_MinuteRadComboBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAD_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox


        ' Creates the minute picker itself and returns it for placement in the page's control
        ' tree.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox


        ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The page field is set before any configuration, so page code using AD_MinuteRadComboBox
        ' sees this same instance, with every property and item set below.
        Me.AD_MinuteRadComboBox = ctrl

        ' As with the items, the skin goes first, so the ID, Skin, widths and CSS class set
        ' afterwards are the values that stay.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The ID matches the field name and is the server ID used to find the control.
        ctrl.ID = "AD_MinuteRadComboBox"
        ' Selects the "Metro" Telerik skin, which is separate from the page's style sheet skin
        ' applied just above.
        ctrl.Skin = "Metro"
        ' The open dropdown is 280 pixels wide, far wider than the 45-pixel box, so the list area
        ' is not limited to the width of one two-digit entry.
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' This class attaches to the dropdown part rather than the input box, so its style rules
        ' affect only the open list.
        ctrl.DropDownCssClass = "multipleRowsColumns"
        ' 45 pixels is enough for a two-digit value such as "30".
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ' Passes the box's own Items collection, so the minute items go straight into this
        ' control. The box starts with none, which leaves them at indices 0 to 11.
        __BuildControl__control114(ctrl.Items)

        ' Traced after the items are added, so the box is recorded with its full list.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 35283, 1556, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Global.System.Web.UI.LiteralControl


        ' Returns static HTML that follows the minute picker. It ends the current cell with the
        ' "Minute" caption, closes the row, and opens a new row whose first cell reads "Or on a
        ' schedule every:", leaving a cell open for the next control.
        Dim ctrl As Global.System.Web.UI.LiteralControl


        ' The text is written to the output unchanged, so its opening and closing tags must pair
        ' with the markup around it; moving or dropping this literal would leave the table rows
        ' unbalanced. The vbCrLf breaks and spaces only shape the source HTML, since browsers
        ' collapse that whitespace.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;Minute" & vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""vertical-align: top;"">Or on a schedule every:</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")

        ' Unlike every item factory here, this passes True as the last array element.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36839, 564, True})


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem


        ' First interval choice. Value "0" pairs with the label "Once a day only", so zero marks
        ' that choice rather than a length of time; every other interval value is a positive
        ' multiple of 5.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Once a day only"
        ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37649, 60, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem


        ' Interval items hold a count of minutes as their Value and a readable label as their
        ' Text, so the two differ. Here "5 Minutes" has Value "5".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "5 Minutes"
        ' The Value holds only the number, so parsing it needs no stripping of the "Minutes" word.
        ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37771, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "10 Minutes" has Value "10".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10 Minutes"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37887, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "15 Minutes" has Value "15".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15 Minutes"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38005, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "20 Minutes" has Value "20".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20 Minutes"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38123, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "25 Minutes" has Value "25".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25 Minutes"
        ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38241, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "30 Minutes" has Value "30".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30 Minutes"
        ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38359, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "35 Minutes" has Value "35".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35 Minutes"
        ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38477, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "40 Minutes" has Value "40".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "40 Minutes"
        ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38595, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "45 Minutes" has Value "45".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "45 Minutes"
        ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38713, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "50 Minutes" has Value "50".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "50 Minutes"
        ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38831, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem


        ' "55 Minutes" is the last sub-hour step. It is the eleventh five-minute interval, and the
        ' list then moves to whole hours.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "55 Minutes"
        ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 38949, 56, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem


        ' From here the labels count hours but the values stay in minutes: 1 hour × 60 = "60".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "1 Hour"
        ' Code that read this value as hours would be off by a factor of 60.
        ctrl.Value = "60"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39067, 52, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 2 × 60 = 120, so "2 Hours" has Value "120".
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "2 Hours"
        ctrl.Value = "120"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39181, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 3 × 60 = 180.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "3 Hours"
        ctrl.Value = "180"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39297, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 4 × 60 = 240.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "4 Hours"
        ctrl.Value = "240"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39413, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 5 × 60 = 300.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "5 Hours"
        ctrl.Value = "300"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39529, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 6 × 60 = 360.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "6 Hours"
        ctrl.Value = "360"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39645, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 7 × 60 = 420.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "7 Hours"
        ctrl.Value = "420"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39761, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 8 × 60 = 480.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "8 Hours"
        ctrl.Value = "480"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39877, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 9 × 60 = 540.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "9 Hours"
        ctrl.Value = "540"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39993, 54, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 10 × 60 = 600. The label gains a digit here, but the value is still a minute count.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10 Hours"
        ctrl.Value = "600"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40109, 55, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 11 × 60 = 660.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11 Hours"
        ctrl.Value = "660"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40226, 55, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.RadComboBoxItem


        ' 12 × 60 = 720, half a day.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12 Hours"
        ctrl.Value = "720"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40343, 55, False})


        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.RadComboBoxItem


        ' The longest interval offered, 13 × 60 = 780 minutes. With "Once a day only", the eleven
        ' minute steps and the thirteen hour steps, the interval factories make twenty-five items.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem


        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13 Hours"
        ctrl.Value = "780"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40460, 55, False})


        Return ctrl

    End Function

End Class
End Namespace
