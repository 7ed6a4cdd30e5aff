' Builds three horizontal radio-button lists and an hour picker for the directory synchronization
' part of the system settings page, plus the static HTML literals that label them. Each list
' builder creates the control, stores it in the page field of the same name, applies the page
' skin, sets its ID and layout, then fills its item collection through a helper that calls one
' item factory per option in display order. The control, combo-item and literal builders pass the
' new object with a five-slot array to __PageInspector_SetTraceData before returning it. The radio
' lists carry numeric string codes whose meaning differs per list, and the hour picker carries
' two-digit hour strings from 00 to 23.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Fills the enabled-status list with two items, taken from __BuildControl__control75 and then
    ''' __BuildControl__control76. Add order is display order and index order, so swapping the two
    ''' calls swaps the options on screen and their indexes.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control74(ctrl As ListItemCollection)
        ' The local variables only hold each item between creation and Add; nothing else keeps a
        ' reference to them.
        Dim firstItem As ListItem = __BuildControl__control75()
        ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control76()
        ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the SyncADEnabledStatus radio list and returns it to the caller, which places it in
    ''' the page tree.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSyncADEnabledStatus() As RadioButtonList
        Dim result As RadioButtonList
        Dim list As New RadioButtonList()
        ' The field is assigned before any configuration, so the page field and the control that
        ' ends up in the tree are the same object.
        SyncADEnabledStatus = list
        ' The skin is applied first, so the ID, layout and items set afterwards take precedence
        ' over any values the theme skin supplies for those properties.
        list.ApplyStyleSheetSkin(Me)
        ' A fixed ID gives the control a stable name inside the page's naming container, so its
        ' posted value and view state line up with this control across postbacks.
        list.ID = "SyncADEnabledStatus"
        ' Horizontal layout renders the options side by side in one row instead of one per line.
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control74(list.Items)
        Dim thisPage As admin_systemsettings_default_aspx = Me
        ' New Object(4) sets the upper bound to 4 in Visual Basic, so the array has five slots
        ' with indexes 0 through 4, matching the five values filled in below.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 29285
        traceData(3) = 316
        ' The last slot is False here and for the other interactive controls in this file, and
        ' True for every LiteralControl builder.
        traceData(4) = False
        ' Slot 0 holds the control itself, so the trace call receives the exact instance that is
        ' returned.
        thisPage.__PageInspector_SetTraceData(traceData)
        result = list
        Return result
    End Function

    ''' <summary>
    ''' Returns the fixed HTML heading the delete-action choice: a line break, then a bold prompt
    ''' asking what to do locally when a directory account is deleted, and a warning that deleting
    ''' removes all access and private lists.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control77() As LiteralControl
        Dim result As LiteralControl
        ' The vbCrLf pairs and runs of spaces are kept verbatim in the page source. The browser
        ' collapses that whitespace, so only the br tag, the strong text and the non-breaking
        ' space affect the layout.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                                              " & vbCrLf & "                            <strong>When a user's account in Active Directory is deleted, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf & "                            (Deleting a user account in Passwordstate will remove all access, and all Private Password Lists)" & vbCrLf & "                        ")
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 29601
        traceData(3) = 391
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' In SyncADDeleteStatus, option code 0 means delete the local account. On postback the list
    ''' exposes the value string, not the caption, as its selected value.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control79() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        ' The code is stored as a string, so any reader has to convert "0" itself.
        item.Value = "0"
        item.Text = "Delete Passwordstate Account"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Code 1 in this list means disable. In ADNoSecurityGroups the same code 1 means do nothing,
    ''' so code that handles each list has to use that list's own mapping.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control80() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Disable Passwordstate Account"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Code 2 (do nothing) is preselected, so a fresh form shows the non-destructive choice. It is
    ''' the only item in this list with Selected set.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control81() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Selected = True
        item.Text = "Do Nothing"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Adds delete, disable and do nothing in that order. For this list only, the indexes 0, 1 and
    ''' 2 happen to equal the value codes.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control78(ctrl As ListItemCollection)
        Dim deleteItem As ListItem = __BuildControl__control79()
        ctrl.Add(deleteItem)
        Dim disableItem As ListItem = __BuildControl__control80()
        ctrl.Add(disableItem)
        Dim nothingItem As ListItem = __BuildControl__control81()
        ctrl.Add(nothingItem)
    End Sub

    ''' <summary>
    ''' Builds SyncADDeleteStatus with the same sequence as the enabled-status list: field
    ''' assignment, skin, ID, horizontal layout, then the three items.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSyncADDeleteStatus() As RadioButtonList
        Dim result As RadioButtonList
        Dim list As New RadioButtonList()
        SyncADDeleteStatus = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SyncADDeleteStatus"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' After these items are added, the list's SelectedIndex is 2, because SelectedIndex
        ' returns the first item whose Selected flag is set.
        __BuildControl__control78(list.Items)
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 29992
        traceData(3) = 427
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = list
        Return result
    End Function

    ''' <summary>
    ''' Static HTML prompting for the action to take when a user is removed from a security group
    ''' and then belongs to no group at all. It is followed by the same warning that deletion
    ''' removes access and private lists.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control82() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                             <strong>When a user is removed from a Security Group, and that user no longer belongs to any Security Groups, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf & "                            (Deleting a user account in Passwordstate will remove all access, and all Private Password Lists)" & vbCrLf & "                        ")
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 30419
        traceData(3) = 394
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Value 2 here means disable, while in SyncADDeleteStatus value 2 means do nothing. This item
    ''' is also displayed first in its list.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control84() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Disable the User's Account"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value 0 (delete) is the only code that has the same meaning in both three-option lists.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control85() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Text = "Delete the User's Account"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value 1 (do nothing) is the preselected default of ADNoSecurityGroups.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control86() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Selected = True
        item.Text = "Do Nothing"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' The display order is disable, delete, do nothing, so index and value differ: index 0 holds
    ''' 2, index 1 holds 0 and index 2 holds 1. Reading SelectedIndex instead of SelectedValue would
    ''' pick the wrong action; for example, the default selection has index 2 but value 1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control83(ctrl As ListItemCollection)
        Dim disableItem As ListItem = __BuildControl__control84()
        ctrl.Add(disableItem)
        Dim deleteItem As ListItem = __BuildControl__control85()
        ctrl.Add(deleteItem)
        Dim nothingItem As ListItem = __BuildControl__control86()
        ctrl.Add(nothingItem)
    End Sub

    ''' <summary>
    ''' Builds ADNoSecurityGroups in the same order as the other radio lists. The Selected flag on
    ''' the do-nothing item makes it the initial choice.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlADNoSecurityGroups() As RadioButtonList
        Dim result As RadioButtonList
        Dim list As New RadioButtonList()
        ADNoSecurityGroups = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ADNoSecurityGroups"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control83(list.Items)
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 30813
        traceData(3) = 421
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = list
        Return result
    End Function

    ''' <summary>
    ''' Opens the schedule section: a bold prompt for the sync time, a pointer to per-group manual
    ''' synchronization, and two nested tables. The markup ends inside an open cell after the "Once
    ''' a day at:" label, so whatever control follows this literal renders in that cell until later
    ''' literals close the tags.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control87() As LiteralControl
        Dim result As LiteralControl
        ' Doubled quotes inside the Visual Basic string become single double-quote characters in
        ' the output, so valign=""middle"" renders as valign="middle".
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            " & vbCrLf & "                            <table>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""middle"">" & vbCrLf & "                                        <strong>Synchronize Security Group Memberships, and User Account status at:</strong><br />" & vbCrLf & "                                        (You can also perform a Manual Synchronization for specific security groups on the screen Administration -> Passwordstate Administration -> Security Groups)                                        " & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                        <table>" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""vertical-align: top;"">Once a day at:</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 31234
        traceData(3) = 1057
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' First hour option. Text and Value are the same zero-padded string, so the selected value
    ''' reads "00" rather than "0".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control89() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        ' Each combo item gets the page skin before its text and value are set, the same order the
        ' other controls here use.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 32557
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' The twenty-four hour factories differ only in the two-digit string and in the third and
    ''' fourth trace values.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control90() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 32663
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control91() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 32769
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control92() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 32875
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control93() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 32981
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control94() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33087
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control95() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33193
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control96() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33299
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control97() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33405
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control98() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33511
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Hour 10 is the first value that needs no leading zero. Zero padding keeps all twenty-four
    ''' values two characters long, so a text sort of the values matches numeric hour order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control99() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33617
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control100() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33723
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' The picker uses the 24-hour scale with no AM/PM, so 12 (midday) and 00 (midnight) are
    ''' separate choices.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control101() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33829
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 33935
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control103() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34041
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control104() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34147
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control105() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34253
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control106() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34359
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Hour 18 is 6 PM in 12-hour terms; the picker shows only the 24-hour form.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control107() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34465
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control108() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34571
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control109() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34677
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control110() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34783
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control111() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34889
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Hour 23 is the last option. None of the hour factories sets Selected on its item.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control112() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 34995
        traceData(3) = 48
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Adds the twenty-four hour items in ascending order from 00 to 23, so each item's index
    ''' equals its hour; for example, index 7 is the item with value "07". Removing or reordering a
    ''' call breaks that equality.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control88(ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim hour00 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control89()
        ctrl.Add(hour00)
        Dim hour01 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control90()
        ctrl.Add(hour01)
        Dim hour02 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control91()
        ctrl.Add(hour02)
        Dim hour03 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control92()
        ctrl.Add(hour03)
        Dim hour04 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control93()
        ctrl.Add(hour04)
        Dim hour05 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control94()
        ctrl.Add(hour05)
        Dim hour06 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control95()
        ctrl.Add(hour06)
        Dim hour07 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control96()
        ctrl.Add(hour07)
        Dim hour08 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control97()
        ctrl.Add(hour08)
        Dim hour09 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control98()
        ctrl.Add(hour09)
        Dim hour10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control99()
        ctrl.Add(hour10)
        Dim hour11 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control100()
        ctrl.Add(hour11)
        Dim hour12 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control101()
        ctrl.Add(hour12)
        Dim hour13 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control102()
        ctrl.Add(hour13)
        Dim hour14 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control103()
        ctrl.Add(hour14)
        Dim hour15 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control104()
        ctrl.Add(hour15)
        Dim hour16 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control105()
        ctrl.Add(hour16)
        Dim hour17 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control106()
        ctrl.Add(hour17)
        Dim hour18 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control107()
        ctrl.Add(hour18)
        Dim hour19 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control108()
        ctrl.Add(hour19)
        Dim hour20 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control109()
        ctrl.Add(hour20)
        Dim hour21 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control110()
        ctrl.Add(hour21)
        Dim hour22 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control111()
        ctrl.Add(hour22)
        Dim hour23 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control112()
        ctrl.Add(hour23)
    End Sub

    ''' <summary>
    ''' Builds the AD_HourRadComboBox hour picker with the Metro skin, a narrow input and a wider
    ''' multi-column drop-down, then fills it with the hour items.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAD_HourRadComboBox() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        AD_HourRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AD_HourRadComboBox"
        ' Skin is set after ApplyStyleSheetSkin, so "Metro" takes precedence over any skin name
        ' the theme supplies.
        combo.Skin = "Metro"
        ' One Unit variable is reused: first 280 pixels for the drop-down, then 45 pixels for the
        ' box itself. Unit is a structure, so reassigning size after setting DropDownWidth leaves
        ' the drop-down width unchanged.
        Dim size As Unit = New Unit(280.0R, UnitType.Pixel)
        combo.DropDownWidth = size
        ' The CSS class multipleRowsColumns is applied to the drop-down element only, which lets a
        ' stylesheet lay the twenty-four short hour strings out in columns inside the 280-pixel
        ' width.
        combo.DropDownCssClass = "multipleRowsColumns"
        size = New Unit(45.0R, UnitType.Pixel)
        combo.Width = size
        ' The combo's own Items collection is passed in, so the helper adds directly into this
        ' instance.
        __BuildControl__control88(combo.Items)
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 32291
        traceData(3) = 2886
        traceData(4) = False
        thisPage.__PageInspector_SetTraceData(traceData)
        result = combo
        Return result
    End Function

    ''' <summary>
    ''' Static text placing a non-breaking space and the word Hour after the picker, followed by a
    ''' line break and indentation.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control113() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                &nbsp;Hour" & vbCrLf & "                                            ")
        Dim thisPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 35177
        traceData(3) = 106
        traceData(4) = True
        thisPage.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

End Class
End Namespace
