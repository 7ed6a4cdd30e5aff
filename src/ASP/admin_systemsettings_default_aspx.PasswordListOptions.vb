' Builds part of the system-settings page's Password List Options tab: a series of Yes/No radio
' button lists, two title text boxes, an info icon and the literal HTML that labels them and lays
' them out. Each option follows the same chain. A RadioButtonList builder stores the new list in
' its page field, applies the theme skin, and sets the ID and horizontal layout. It then calls a
' helper that adds a Yes item (value True) and a No item (value False), each made by a small item
' builder. Every builder reports its control to __PageInspector_SetTraceData and returns it
' without attaching it anywhere; __BuildControlPasswordListOptionsPage attaches them, and its call
' order is the rendered order. Several literals open HTML tags that later literals close, so they
' form valid markup only in that sequence.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Assigns the new list to the CopyMoveForViewAccess field first, so page code that reads the
    ''' field works on the same instance that is placed in the control tree. Its Yes/No items come
    ''' from __BuildControl__control833.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlCopyMoveForViewAccess() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        CopyMoveForViewAccess = ctrl
        ' ApplyStyleSheetSkin runs before any property is set, so the ID, layout and items
        ' assigned below take precedence over values from the page's stylesheet theme.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyMoveForViewAccess"
        ' Horizontal layout renders the items side by side in the order they were added, which
        ' puts Yes to the left of No.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control833(ctrl.Items)
        ' Passes a five-element array: the control, Nothing, two fixed integers and False. The
        ' literal builders pass True in the last slot instead.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 171256, 306, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control836() As LiteralControl
        ' Starts with blank lines and two <br /> tags to separate this question from the radio
        ' list above it. It ends with a <br /> so that CopyMoveViewAllLists starts on a new line
        ' beneath the bold text.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br /> " & vbCrLf & vbCrLf &
            "                        <strong>When copying/moving/linking passwords between Password Lists, allow users to view all Password Lists, not just the ones they have access to (this will supersede the previous option above):</strong>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 171562, 332, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control838() As ListItem
        Dim item As New ListItem()
        ' The value is the string "True", not a Boolean, so code reading SelectedValue must
        ' compare it as text or parse it; Boolean.Parse accepts both "True" and "False".
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control839() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        ' Marking No as Selected makes CopyMoveViewAllLists post back "False" when the user leaves
        ' it alone. Setting SelectedValue later replaces this default, because ListControl clears
        ' the existing selection first.
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control837(ByVal __ctrl As ListItemCollection)
        ' Yes is added before No, so Yes has index 0 and No has index 1, and that is also their
        ' left-to-right order on screen.
        Dim yesItem As ListItem = __BuildControl__control838()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control839()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlCopyMoveViewAllLists() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' Same pattern as CopyMoveForViewAccess: field first, then skin, ID, layout and the two
        ' items from __BuildControl__control837.
        CopyMoveViewAllLists = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyMoveViewAllLists"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control837(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 171894, 305, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control840() As LiteralControl
        ' Unlike most labels here, this one ends with &nbsp; rather than <br />, which keeps the
        ' Image4 icon on the same line as the bold question.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>When searching for users in order to grant them access to Password Lists, only show users who are in the same Security Groups as the person granting the access:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172199, 251, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlImage4() As Image
        Dim ctrl As New Image()
        Image4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image4"
        ' The ~/ prefix is resolved against the application root when the image renders, so the
        ' path works wherever the page sits.
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ' The tooltip renders as the image's title attribute. It tells administrators how far the
        ' RestrictUserSearchToCommonGroups option below reaches.
        ctrl.ToolTip = "This only applies to the main interface that regular users have access to, and does not affect Security Administrators whilst working in the 'Administration' area"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172450, 268, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control841() As LiteralControl
        ' Adds only a line break after the icon, so the radio list starts below the question and
        ' its icon.
        Dim literal As New LiteralControl(vbCrLf &
            "                        <br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172718, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control843() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control844() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control842(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control843()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control844()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRestrictUserSearchToCommonGroups() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' Same pattern as the earlier options. With No preselected by __BuildControl__control844,
        ' user searches are unrestricted by default.
        RestrictUserSearchToCommonGroups = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestrictUserSearchToCommonGroups"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control842(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172776, 317, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control845() As LiteralControl
        ' Label for OverrideNewSharedPasswordListSettings. It ends with <br /> so the radio list
        ' sits on its own line.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>When creating new Shared Password Lists, if there is a User Account Policy or a User Preference setting which copies settings/permissions from a Template, allow the user to override these setting:</strong>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173093, 339, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control847() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control848() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control846(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control847()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control848()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlOverrideNewSharedPasswordListSettings() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' Items come from __BuildControl__control846, which preselects No.
        OverrideNewSharedPasswordListSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OverrideNewSharedPasswordListSettings"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control846(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173432, 322, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control849() As LiteralControl
        ' Label for OverrideNewPrivatePasswordListSettings, laid out the same way as the
        ' shared-list label before it.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>When creating new Private Password Lists, if there is a User Account Policy setting which copies settings from a Template, allow the user to override these setting:</strong>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173754, 307, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control851() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control852() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control850(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control851()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control852()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlOverrideNewPrivatePasswordListSettings() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' Items come from __BuildControl__control850, which also preselects No.
        OverrideNewPrivatePasswordListSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OverrideNewPrivatePasswordListSettings"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control850(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174061, 323, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control853() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>When creating a new Password List, and copying settings from a Template, automatically select the option to link the Password List to the Template:</strong><br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 174384, 264, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control855() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control856() As ListItem
        Dim item As New ListItem()
        ' Unlike most No items in this file, this one is not marked Selected.
        ' AutoSelectLinkTemplate therefore renders with neither option chosen and posts back no
        ' selection unless something sets one.
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control854(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control855()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control856()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAutoSelectLinkTemplate() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' Both items come from __BuildControl__control854, and neither is preselected.
        AutoSelectLinkTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoSelectLinkTemplate"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control854(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174648, 291, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control857() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>When creating a new Password List, and the settings are being Linked to a Template, allow users to uncheck the option for linking it to the Template:</strong><br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 174939, 266, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control859() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control860() As ListItem
        Dim item As New ListItem()
        ' This No item is also not Selected, so AllowUnlinkingTemplate likewise starts with no
        ' choice made.
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control858(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control859()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control860()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAllowUnlinkingTemplate() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' Same builder pattern. Its items come from __BuildControl__control858, with no default
        ' selection.
        AllowUnlinkingTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowUnlinkingTemplate"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control858(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175205, 291, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control861() As LiteralControl
        ' Opens a borderless table, a row and a top-aligned cell, and leaves them open.
        ' AddPrivatePasswordList renders inside that cell, and __BuildControl__control865 closes
        ' it.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                       " & vbCrLf &
            "                        <strong>When a new User Account is added to Passwordstate, automatically create a Private Password List for the user:</strong><br />" & vbCrLf &
            "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 175496, 431, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control863() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control864() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control862(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control863()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control864()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAddPrivatePasswordList() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' This list and its title text box form one option. The radio list answers whether a
        ' private list is created, and the text box supplies its name.
        AddPrivatePasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddPrivatePasswordList"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The style is written straight to the rendered element as a raw attribute rather than
        ' through the Style collection. float: left keeps the Yes/No pair packed against the
        ' cell's left edge.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control862(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175927, 364, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control865() As LiteralControl
        ' Closes the radio list's cell, inserts a 15-pixel spacer cell, and opens a middle-aligned
        ' cell that holds the prompt and then PrivatePasswordListTitle.
        Dim literal As New LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf &
            "                                <td style=""vertical-align: middle;"">" & vbCrLf &
            "                                    And name the Private Password List:" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 176291, 323, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPrivatePasswordListTitle() As TextBox
        Dim ctrl As New TextBox()
        PrivatePasswordListTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivatePasswordListTitle"
        ' MaxLength renders as the input's maxlength attribute, capping titles typed in the
        ' browser at 50 characters.
        ctrl.MaxLength = 50
        ' The R suffix makes 330.0 a Double, which the Unit constructor requires; the box is 330
        ' pixels wide.
        ctrl.Width = New Unit(330.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176614, 101, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control866() As LiteralControl
        ' Supplies the hint text after the title box, then closes the cell, row and table opened
        ' by __BuildControl__control861. It then opens a second table with the same structure for
        ' the shared-list option, leaving its first cell open for AddSharedPasswordList.
        Dim literal As New LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                  " & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>When a new User Account is added to Passwordstate, automatically create a Shared Password List for the user:</strong><br />" & vbCrLf &
            "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 176715, 581, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control868() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control869() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control867(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control868()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control869()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAddSharedPasswordList() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AddSharedPasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddSharedPasswordList"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Same float as AddPrivatePasswordList, so the two table rows line up the same way.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control867(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177296, 363, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control870() As LiteralControl
        ' Mirrors __BuildControl__control865 for the shared list: it closes the radio cell, adds
        ' the spacer cell, and opens the cell for SharedPasswordListTitle.
        Dim literal As New LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf &
            "                                <td style=""vertical-align: middle;"">" & vbCrLf &
            "                                    And name the Shared Password List:" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 177659, 322, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSharedPasswordListTitle() As TextBox
        Dim ctrl As New TextBox()
        SharedPasswordListTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SharedPasswordListTitle"
        ' Same 50-character browser limit and 330-pixel width as PrivatePasswordListTitle.
        ctrl.MaxLength = 50
        ctrl.Width = New Unit(330.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177981, 100, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control871() As LiteralControl
        ' Closes the table opened by __BuildControl__control866, then starts the label for
        ' ShowAccountTypeLabel.
        Dim literal As New LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                  " & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>Show the Account Types label next to the Image within each of the Password Grids:</strong>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 178081, 398, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control873() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control874() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control872(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control873()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control874()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlShowAccountTypeLabel() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' The last option built here. The literal that follows it is __BuildControl__control875.
        ShowAccountTypeLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowAccountTypeLabel"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control872(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178479, 305, False})
        Return ctrl
    End Function

End Class
End Namespace
