' Builds one section of the administrator system-settings page: help icons with hover text,
' literal HTML headings, and the input controls for linked-password deletion, self-destruct
' messages, the change-history compare screen, password generator policies, bad-password strength
' alerts and clipboard clearing. Each control comes from its own builder function, which stores
' the new object in the matching page field, applies the page skin, then sets its ID and layout.
' List controls are filled by a helper sub that appends items, each built by one small function
' per item, so the order of those calls is the order users see. Every function here except those
' returning a plain ListItem passes its new object to __PageInspector_SetTraceData before
' returning it.
Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Builds a help icon whose hover text explains what the linked-password delete setting
        ''' covers and what deleting a whole Password List does not do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
            Dim control As New Global.System.Web.UI.WebControls.Image()
            ' Storing the instance in the Image7 field is what lets the rest of the page read or
            ' change this icon after this function hands it back.
            Image7 = control
            ' ApplyStyleSheetSkin runs before the explicit property assignments below, so any
            ' value a stylesheet-theme skin sets for the same property is overwritten by them;
            ' calling it after those lines would let the skin values win instead.
            control.ApplyStyleSheetSkin(Me)
            control.ID = "Image7"
            ' The leading "~" is resolved against the application root, so the icon path stays
            ' correct whatever folder the page is served from.
            control.ImageUrl = "~/images/comment.png"
            control.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
            ' ToolTip renders as the element's title attribute, so the explanation appears only
            ' when the user hovers over the icon.
            control.ToolTip = "This includes deleting and restoring password records, but excludes the option to unlink them. Deleting an entire Password List will not delete linked Passwords in other Password Lists as well."
            ' Hands the finished control to __PageInspector_SetTraceData along with fixed numbers
            ' and a flag; across this file the flag is True for every LiteralControl builder and
            ' False for every other builder.
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 183694, 299, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control904() As Global.System.Web.UI.LiteralControl
            ' LiteralControl text is written to the response as-is, without HTML encoding, so the
            ' tag here renders as a real line break.
            Dim control As New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 183993, 32, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control906() As Global.System.Web.UI.WebControls.ListItem
            ' This is the only item in the file created with Selected = True, so
            ' SyncLinkedPasswordDeleteStatus starts with "Yes" checked when the page is built.
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            ' Values are the strings "True" and "False", not Booleans, so reading SelectedValue
            ' yields one of these two strings.
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control907() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control905(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control906()
            __ctrl.Add(firstItem)
            Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control907()
            __ctrl.Add(secondItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSyncLinkedPasswordDeleteStatus() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim control As New Global.System.Web.UI.WebControls.RadioButtonList()
            ' Assigning the field first means the page refers to this exact instance once the
            ' builder returns.
            SyncLinkedPasswordDeleteStatus = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "SyncLinkedPasswordDeleteStatus"
            ' Horizontal places the radio buttons side by side on one row instead of stacking
            ' them.
            control.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' The helper appends to control.Items rather than replacing it, so calling it a second
            ' time on the same list would show Yes and No twice.
            __BuildControl__control905(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 184025, 316, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control908() As Global.System.Web.UI.LiteralControl
            ' Heading markup for the self-destruct message option; the HTML inside the string is
            ' rendered unencoded.
            Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Show the 'Send Self Destruct Message' Actions menu item for Password records:</strong><br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 184341, 192, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control910() As Global.System.Web.UI.WebControls.ListItem
            ' Unlike the items for SyncLinkedPasswordDeleteStatus, neither Yes nor No is marked
            ' Selected here, so ShowSelfDestructPassword renders with no radio checked until a
            ' value is set on it.
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control911() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control909(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control910()
            __ctrl.Add(firstItem)
            Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control911()
            __ctrl.Add(secondItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlShowSelfDestructPassword() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim control As New Global.System.Web.UI.WebControls.RadioButtonList()
            ' AutoPostBack is left at its default of False, so picking an option does not post the
            ' page by itself; the choice travels with the next postback.
            ShowSelfDestructPassword = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "ShowSelfDestructPassword"
            control.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            __BuildControl__control909(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 184533, 293, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control912() As Global.System.Web.UI.LiteralControl
            ' Heading for the compare-screen permission checkboxes that follow.
            Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Enable the ‘View & Compare History of Changes’ menu option for Password records for users who have the following permissions to the Password List:</strong><br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 184826, 263, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control914() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            ' The stored values 1, 5 and 10 are not the list positions: View Access sits at index
            ' 0 but has value "1", and Administrator Access sits at index 2 with value "10", so
            ' reading code must compare against these value strings.
            item.Value = "1"
            item.Text = "View Access"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control915() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "5"
            item.Text = "Modify Access"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control916() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "10"
            item.Text = "Administrator Access"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control913(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control914()
            __ctrl.Add(firstItem)
            Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control915()
            __ctrl.Add(secondItem)
            Dim thirdItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control916()
            __ctrl.Add(thirdItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlEnableCompareScreen() As Global.System.Web.UI.WebControls.CheckBoxList
            ' A CheckBoxList lets several access levels be ticked at once; its SelectedValue
            ' reports only the first ticked item, so the full choice has to be read from each
            ' item's Selected flag.
            Dim control As New Global.System.Web.UI.WebControls.CheckBoxList()
            EnableCompareScreen = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "EnableCompareScreen"
            control.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' AutoPostBack posts the page back as soon as any box is ticked or cleared, not only
            ' when the form is submitted.
            control.AutoPostBack = True
            __BuildControl__control913(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 185089, 404, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control917() As Global.System.Web.UI.LiteralControl
            Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On the ‘View & Compare History of Changes’ screen for Password records:</strong><br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 185493, 188, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control919() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            ' Values 1, 2 and 3 stand for show, mask and hide; being a RadioButtonList, exactly
            ' one of them can be chosen at a time.
            item.Value = "1"
            item.Text = "Show the value of the password fields"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control920() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "2"
            item.Text = "Mask the value of the password fields"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control921() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "3"
            item.Text = "Hide the password fields altogether"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control918(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control919()
            __ctrl.Add(firstItem)
            Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control920()
            __ctrl.Add(secondItem)
            Dim thirdItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control921()
            __ctrl.Add(thirdItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlCompareScreenPasswordVisibility() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim control As New Global.System.Web.UI.WebControls.RadioButtonList()
            CompareScreenPasswordVisibility = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "CompareScreenPasswordVisibility"
            control.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            __BuildControl__control918(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 185681, 466, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control922() As Global.System.Web.UI.LiteralControl
            ' Heading for the setting that blocks users' personal generator policy settings.
            Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Prevent users from using their 'Personal' Password Generator Policy settings:</strong><br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186147, 194, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control924() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            ' As with ShowSelfDestructPassword, no item here is preselected.
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control925() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control923(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control924()
            __ctrl.Add(firstItem)
            Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control925()
            __ctrl.Add(secondItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPreventPersonalGenerator() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim control As New Global.System.Web.UI.WebControls.RadioButtonList()
            PreventPersonalGenerator = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "PreventPersonalGenerator"
            ' Of the four Yes/No radio lists in this file, only this one sets AutoPostBack, so
            ' switching it posts the page back immediately.
            control.AutoPostBack = True
            control.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            __BuildControl__control923(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186341, 313, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control926() As Global.System.Web.UI.LiteralControl
            ' This heading opens with a single line break, where the other headings open with two.
            Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator on the menu Tools -> Password Generator, select the following Password Generator Policy as the default:</strong><br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186654, 243, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlDefaultPasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
            ' A Telerik RadComboBox; its Skin property picks Telerik's own "Metro" look, separate
            ' from the theme skin applied by ApplyStyleSheetSkin.
            Dim control As New Global.Telerik.Web.UI.RadComboBox()
            DefaultPasswordGenerator = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "DefaultPasswordGenerator"
            control.Skin = "Metro"
            ' Unit is a structure, so assigning it to Width copies the 300px value; reassigning
            ' the same variable to 220px below does not change Width.
            Dim size As New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            control.Width = size
            control.AutoPostBack = True
            ' With CausesValidation False, choosing a policy posts back without running the page's
            ' validators, so an invalid field elsewhere does not block the change.
            control.CausesValidation = False
            size = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' MaxHeight caps the open drop-down at 220px; a longer list scrolls inside that
            ' height.
            control.MaxHeight = size
            ' Writes a raw style attribute through IAttributeAccessor; float:left lets the content
            ' that follows sit beside the box rather than below it.
            CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
            ' This builder adds no items, unlike BadPasswordStrengthIndicator, so this combo box
            ' starts with an empty list.
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 186897, 338, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control927() As Global.System.Web.UI.LiteralControl
            ' Opens a table, row and cell that the literal from __BuildControl__control931 closes;
            ' doubled quotes are VB's escape for a quote inside the string.
            Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <table style=""padding: 0px; border: 0px; padding-top: 5px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>And prevent users from selecting a different Policy</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 187235, 290, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control929() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control930() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control928(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control929()
            __ctrl.Add(firstItem)
            Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control930()
            __ctrl.Add(secondItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPreventGeneratorChange() As Global.System.Web.UI.WebControls.RadioButtonList
            ' No AutoPostBack here, unlike PreventPersonalGenerator, so this choice is only sent
            ' with the next postback.
            Dim control As New Global.System.Web.UI.WebControls.RadioButtonList()
            PreventGeneratorChange = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "PreventGeneratorChange"
            control.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            __BuildControl__control928(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 187525, 327, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control931() As Global.System.Web.UI.LiteralControl
            ' Starts by closing the cell, row and table opened by the literal from
            ' __BuildControl__control927, so the two produce balanced markup only when both are
            ' rendered, in that order.
            Dim control As New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                                               " & vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users add/edit passwords, alert them when a 'Bad Password' is specified and rate it as:</strong><br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 187852, 367, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control933() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            ' Combo box items also get the page skin applied before their text and value are set.
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Allow Bad Passwords"
            ' "Allow Bad Passwords" carries value "5" yet is added first, while the strength
            ' ratings run from "0" to "4"; index 0 therefore maps to "5", index 1 (Very Poor) to
            ' "0", and index 5 (Excellent) to "4".
            item.Value = "5"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188414, 64, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control934() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Very Poor"
            item.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188512, 54, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control935() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Weak"
            item.Value = "1"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188600, 49, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control936() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Average"
            item.Value = "2"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188683, 52, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control937() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Strong"
            item.Value = "3"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188769, 51, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control938() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Excellent"
            item.Value = "4"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188854, 54, False})
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control932(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control933()
            __ctrl.Add(firstItem)
            Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control934()
            __ctrl.Add(secondItem)
            Dim thirdItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control935()
            __ctrl.Add(thirdItem)
            Dim fourthItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control936()
            __ctrl.Add(fourthItem)
            Dim fifthItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control937()
            __ctrl.Add(fifthItem)
            Dim sixthItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control938()
            __ctrl.Add(sixthItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlBadPasswordStrengthIndicator() As Global.Telerik.Web.UI.RadComboBox
            ' Unlike DefaultPasswordGenerator, this combo box sets neither AutoPostBack nor
            ' MaxHeight, so a new rating is only sent with the next postback.
            Dim control As New Global.Telerik.Web.UI.RadComboBox()
            BadPasswordStrengthIndicator = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "BadPasswordStrengthIndicator"
            control.Skin = "Metro"
            ' 225px wide, narrower than the 300px generator combo box above it.
            Dim size As New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            control.Width = size
            CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
            ' Items are added after the skin and style are set; calling the helper again would
            ' append all six items a second time.
            __BuildControl__control932(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 188219, 775, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control939() As Global.System.Web.UI.LiteralControl
            ' Ends with a non-breaking space, which keeps a gap between the heading text and
            ' whatever is rendered next on the same line.
            Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Automatically clear clipboard after the following specified number of seconds:</strong>&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 188994, 175, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image
            Dim control As New Global.System.Web.UI.WebControls.Image()
            Image3 = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "Image3"
            control.ImageUrl = "~/images/comment.png"
            control.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
            ' Hover text noting the manual clear button in Chrome and Firefox.
            control.ToolTip = "In Chrome and Firefox, a button will be presented to the user to manually clear the clipboard"
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 189169, 199, False})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control940() As Global.System.Web.UI.LiteralControl
            ' Line break plus indentation whitespace, written out unencoded.
            Dim control As New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 189368, 32, True})
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAutoClearClipboard() As Global.System.Web.UI.WebControls.TextBox
            Dim control As New Global.System.Web.UI.WebControls.TextBox()
            ' The entered number of seconds is read through the AutoClearClipboard field, as plain
            ' text.
            AutoClearClipboard = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "AutoClearClipboard"
            ' MaxLength renders as the input's maxlength attribute, limiting how many characters
            ' the browser lets the user type to 100.
            control.MaxLength = 100
            Dim size As New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            control.Width = size
            ' The style attribute adds a 7px top margin, spacing the box below the line above it.
            CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 189400, 121, False})
            Return control
        End Function
    End Class
End Namespace
