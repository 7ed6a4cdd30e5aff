' Finishes the Password List Options tab and then assembles the whole tab into a Telerik
' RadPageView. The radio lists follow the same field, skin, ID, layout and item-helper pattern as
' the Yes/No options, except that the new-list permission list offers three single-letter values.
' Two RadComboBox builders fill their item collections from per-item builders whose values are
' short codes such as "0", "1" and "PL". __BuildControlPasswordListOptionsPage then calls every
' literal and control builder in a fixed alternating order and appends each result through
' IParserAccessor, so that call order is the render order. The last two literals hold markup for
' the following tab and are not added to this page view.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control875() As LiteralControl
        ' Label for NewPasswordListPermissions. It ends with <br /> so the three radio buttons
        ' start on their own line.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new Shared Password List is created, apply the following permission to the user who created the list:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        ' Dim traceData(4) declares five elements, indexes 0 through 4, the same five values the
        ' other file's builders pass as an inline array.
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 178784
        traceData(3) = 251
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control877() As ListItem
        Dim item As ListItem = New ListItem()
        ' The values are single letters rather than the label text, so code reading SelectedValue
        ' sees "A", "M" or "V".
        item.Value = "A"
        ' List Administrator is the only preselected item, so a user who never touches the list
        ' posts back "A".
        item.Selected = True
        item.Text = "List Administrator"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control878() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Modify"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control879() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "V"
        item.Text = "View"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control876(ByVal __ctrl As ListItemCollection)
        ' The items are added in the order A, M, V, which is also the left-to-right order on
        ' screen. The three item builders are used only here.
        Dim item1 As ListItem = __BuildControl__control877()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control878()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control879()
        __ctrl.Add(item3)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlNewPasswordListPermissions() As RadioButtonList
        Dim radioList As RadioButtonList = New RadioButtonList()
        ' Field first, then skin, ID, horizontal layout and items, the same order as every other
        ' list builder.
        Me.NewPasswordListPermissions = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "NewPasswordListPermissions"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control876(radioList.Items)
        Dim traceData(4) As Object
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 179035
        traceData(3) = 396
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control880() As LiteralControl
        ' Label for NestedPasswordLists, including the inline caution text shown next to the bold
        ' question.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to nest Password Lists and Folders beneath other Password Lists:</strong> (generally this is not recommended, as it can cause confusion between Folders and Password Lists, and it will prevent you from using the 'Load On Demand' feature for the Passwords Navigation Tree)" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 179431
        traceData(3) = 464
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control882() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control883() As ListItem
        Dim item As ListItem = New ListItem()
        ' Neither item for NestedPasswordLists is marked Selected, so the list starts with no
        ' choice made.
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control881(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control882()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control883()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlNestedPasswordLists() As RadioButtonList
        Dim radioList As RadioButtonList = New RadioButtonList()
        ' Items come from __BuildControl__control881. With no default, the rendered state depends
        ' entirely on whatever selection is applied after the page is built.
        Me.NestedPasswordLists = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "NestedPasswordLists"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control881(radioList.Items)
        Dim traceData(4) As Object
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 179895
        traceData(3) = 288
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control884() As LiteralControl
        ' Label for AllowMultiplePermissions. It ends with <br /> so the radio list sits below the
        ' question.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>Allow permissions to be applied multiple times for a user/security group to the same Password or Password List:</strong><br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 180183
        traceData(3) = 253
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control886() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control887() As ListItem
        Dim item As ListItem = New ListItem()
        ' Again neither item is Selected, so AllowMultiplePermissions starts empty.
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control885(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control886()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control887()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAllowMultiplePermissions() As RadioButtonList
        Dim radioList As RadioButtonList = New RadioButtonList()
        Me.AllowMultiplePermissions = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AllowMultiplePermissions"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control885(radioList.Items)
        Dim traceData(4) As Object
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 180436
        traceData(3) = 293
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control888() As LiteralControl
        ' Label for AllowViewPasswordListPermissions.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />    " & vbCrLf & vbCrLf & "                        <strong>Allow users to view Password List and Folder permissions when they are not Administrators of the Password List:</strong><br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 180729
        traceData(3) = 232
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control890() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control891() As ListItem
        Dim item As ListItem = New ListItem()
        ' No default selection for AllowViewPasswordListPermissions either.
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control889(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control890()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control891()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAllowViewPasswordListPermissions() As RadioButtonList
        Dim radioList As RadioButtonList = New RadioButtonList()
        Me.AllowViewPasswordListPermissions = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AllowViewPasswordListPermissions"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control889(radioList.Items)
        Dim traceData(4) As Object
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 180961
        traceData(3) = 301
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control892() As LiteralControl
        ' Label for AutoListAdminAccess. The trailing <br /> puts the combo box below the
        ' question.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />                                                " & vbCrLf & vbCrLf & "                        <strong>When new Shared Password Lists are created, grant Security Administrators with the selected role below admin rights to the Password List:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 181262
        traceData(3) = 334
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control894() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        ' Each combo item gets the theme skin before its own text, image and value, so those
        ' explicit settings win over any skin values.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Provide Admin Access"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        ' "0" is the combo value for giving no admin access. The DeletedPasswordListAlert combo
        ' has no item with this value.
        item.Value = "0"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181774
        traceData(3) = 117
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control895() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        ' "1" stands for all Security Administrators. __BuildControl__control899 reuses the same
        ' value and text, so both combos encode that choice identically.
        item.Value = "1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181921
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control896() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        ' "PL" is a text code, not a number, so the combo values cannot all be parsed as integers.
        item.Value = "PL"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182066
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control893(ByVal __ctrl As RadComboBoxItemCollection)
        ' Adds the items in the order 0, 1, PL, which is their display order and index order (0,
        ' 1, 2).
        Dim item1 As RadComboBoxItem = __BuildControl__control894()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control895()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control896()
        __ctrl.Add(item3)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAutoListAdminAccess() As RadComboBox
        Dim comboBox As RadComboBox = New RadComboBox()
        Me.AutoListAdminAccess = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "AutoListAdminAccess"
        ' The Telerik Metro skin is set after ApplyStyleSheetSkin, so a stylesheet theme cannot
        ' replace it.
        comboBox.Skin = "Metro"
        ' Both combo boxes use the same 225-pixel width, which keeps the two dropdowns aligned.
        Dim comboWidth As Unit = New Unit(225.0R, UnitType.Pixel)
        comboBox.Width = comboWidth
        ' padding-top is written as a raw style attribute, separating the dropdown from the label
        ' above.
        CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control893(comboBox.Items)
        Dim traceData(4) As Object
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 181596
        traceData(3) = 684
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control897() As LiteralControl
        ' Label for DeletedPasswordListAlert. It ends with a <br /> plus indentation so the combo
        ' box starts on the next line.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>When a Password List is deleted, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf & "                         ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 182280
        traceData(3) = 224
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control899() As RadComboBoxItem
        ' Same text, image and value as __BuildControl__control895, built as a separate object
        ' because an item belongs to only one combo box's collection.
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182695
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control900() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182844
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control898(ByVal __ctrl As RadComboBoxItemCollection)
        ' Only two items are added, "1" then "PL". This combo offers no "Do Not Provide" entry, so
        ' every choice names some group of administrators.
        Dim item1 As RadComboBoxItem = __BuildControl__control899()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control900()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlDeletedPasswordListAlert() As RadComboBox
        Dim comboBox As RadComboBox = New RadComboBox()
        ' Built the same way as AutoListAdminAccess: same skin, width and padding, but with its
        ' own item set.
        Me.DeletedPasswordListAlert = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DeletedPasswordListAlert"
        comboBox.Skin = "Metro"
        Dim comboWidth As Unit = New Unit(225.0R, UnitType.Pixel)
        comboBox.Width = comboWidth
        CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control898(comboBox.Items)
        Dim traceData(4) As Object
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 182504
        traceData(3) = 534
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control901() As LiteralControl
        ' Emits the closing </div> for the tab's content. It must stay the last child of the page
        ' view so that every earlier option renders inside that div.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 183038
        traceData(3) = 88
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordListOptionsPage() As RadPageView
        ' Assembles the entire Password List Options tab. Every literal and control builder in
        ' both files is called once here, in order.
        Dim pageView As RadPageView = New RadPageView()
        Me.PasswordListOptionsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "PasswordListOptionsPage"
        Dim literal658 As LiteralControl = __BuildControl__control658()
        ' The page view is cast once to IParserAccessor and reused. AddParsedSubObject appends
        ' each child to the page view's Controls, so the order of these calls decides both the
        ' HTML order and the child indexes.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(literal658)
        ' From here on, each call pairs a label literal with the control it describes. Moving a
        ' control call without its literal would separate the question text from its answer.
        Dim ctrlExportPrivatePasswordLists As RadioButtonList = __BuildControlExportPrivatePasswordLists()
        parser.AddParsedSubObject(ctrlExportPrivatePasswordLists)
        Dim literal662 As LiteralControl = __BuildControl__control662()
        parser.AddParsedSubObject(literal662)
        Dim ctrlExportSharedPasswordLists As RadioButtonList = __BuildControlExportSharedPasswordLists()
        parser.AddParsedSubObject(ctrlExportSharedPasswordLists)
        Dim literal666 As LiteralControl = __BuildControl__control666()
        parser.AddParsedSubObject(literal666)
        Dim ctrlCodePage As RadComboBox = __BuildControlCodePage()
        parser.AddParsedSubObject(ctrlCodePage)
        Dim literal810 As LiteralControl = __BuildControl__control810()
        parser.AddParsedSubObject(literal810)
        Dim ctrlModifyPermission As CheckBoxList = __BuildControlModifyPermission()
        parser.AddParsedSubObject(ctrlModifyPermission)
        Dim literal815 As LiteralControl = __BuildControl__control815()
        parser.AddParsedSubObject(literal815)
        Dim ctrlAddCreatorToTemplatePermissions As RadioButtonList = __BuildControlAddCreatorToTemplatePermissions()
        parser.AddParsedSubObject(ctrlAddCreatorToTemplatePermissions)
        Dim literal819 As LiteralControl = __BuildControl__control819()
        parser.AddParsedSubObject(literal819)
        Dim ctrlPreventSecAdminPLPermissions As RadioButtonList = __BuildControlPreventSecAdminPLPermissions()
        parser.AddParsedSubObject(ctrlPreventSecAdminPLPermissions)
        Dim literal823 As LiteralControl = __BuildControl__control823()
        parser.AddParsedSubObject(literal823)
        Dim ctrlCopyTemplateFields As CheckBoxList = __BuildControlCopyTemplateFields()
        parser.AddParsedSubObject(ctrlCopyTemplateFields)
        Dim literal827 As LiteralControl = __BuildControl__control827()
        parser.AddParsedSubObject(literal827)
        Dim ctrlAllowImageChangeLinkingTemplate As RadioButtonList = __BuildControlAllowImageChangeLinkingTemplate()
        parser.AddParsedSubObject(ctrlAllowImageChangeLinkingTemplate)
        Dim literal831 As LiteralControl = __BuildControl__control831()
        parser.AddParsedSubObject(literal831)
        Dim ctrlImage8 As System.Web.UI.WebControls.Image = __BuildControlImage8()
        parser.AddParsedSubObject(ctrlImage8)
        Dim literal832 As LiteralControl = __BuildControl__control832()
        parser.AddParsedSubObject(literal832)
        Dim ctrlCopyMoveForViewAccess As RadioButtonList = __BuildControlCopyMoveForViewAccess()
        parser.AddParsedSubObject(ctrlCopyMoveForViewAccess)
        Dim literal836 As LiteralControl = __BuildControl__control836()
        parser.AddParsedSubObject(literal836)
        Dim ctrlCopyMoveViewAllLists As RadioButtonList = __BuildControlCopyMoveViewAllLists()
        parser.AddParsedSubObject(ctrlCopyMoveViewAllLists)
        Dim literal840 As LiteralControl = __BuildControl__control840()
        parser.AddParsedSubObject(literal840)
        ' Image4 goes between __BuildControl__control840 and __BuildControl__control841 because
        ' the first keeps the icon on the label's line and the second breaks the line before
        ' RestrictUserSearchToCommonGroups.
        Dim ctrlImage4 As System.Web.UI.WebControls.Image = __BuildControlImage4()
        parser.AddParsedSubObject(ctrlImage4)
        Dim literal841 As LiteralControl = __BuildControl__control841()
        parser.AddParsedSubObject(literal841)
        Dim ctrlRestrictUserSearchToCommonGroups As RadioButtonList = __BuildControlRestrictUserSearchToCommonGroups()
        parser.AddParsedSubObject(ctrlRestrictUserSearchToCommonGroups)
        Dim literal845 As LiteralControl = __BuildControl__control845()
        parser.AddParsedSubObject(literal845)
        Dim ctrlOverrideNewSharedPasswordListSettings As RadioButtonList = __BuildControlOverrideNewSharedPasswordListSettings()
        parser.AddParsedSubObject(ctrlOverrideNewSharedPasswordListSettings)
        Dim literal849 As LiteralControl = __BuildControl__control849()
        parser.AddParsedSubObject(literal849)
        Dim ctrlOverrideNewPrivatePasswordListSettings As RadioButtonList = __BuildControlOverrideNewPrivatePasswordListSettings()
        parser.AddParsedSubObject(ctrlOverrideNewPrivatePasswordListSettings)
        Dim literal853 As LiteralControl = __BuildControl__control853()
        parser.AddParsedSubObject(literal853)
        Dim ctrlAutoSelectLinkTemplate As RadioButtonList = __BuildControlAutoSelectLinkTemplate()
        parser.AddParsedSubObject(ctrlAutoSelectLinkTemplate)
        Dim literal857 As LiteralControl = __BuildControl__control857()
        parser.AddParsedSubObject(literal857)
        Dim ctrlAllowUnlinkingTemplate As RadioButtonList = __BuildControlAllowUnlinkingTemplate()
        parser.AddParsedSubObject(ctrlAllowUnlinkingTemplate)
        ' Between literal861 and literal871, the literals open and close two tables around the
        ' radio lists and title text boxes. Inserting a control anywhere in this range places it
        ' inside one of those table cells.
        Dim literal861 As LiteralControl = __BuildControl__control861()
        parser.AddParsedSubObject(literal861)
        Dim ctrlAddPrivatePasswordList As RadioButtonList = __BuildControlAddPrivatePasswordList()
        parser.AddParsedSubObject(ctrlAddPrivatePasswordList)
        Dim literal865 As LiteralControl = __BuildControl__control865()
        parser.AddParsedSubObject(literal865)
        Dim ctrlPrivatePasswordListTitle As TextBox = __BuildControlPrivatePasswordListTitle()
        parser.AddParsedSubObject(ctrlPrivatePasswordListTitle)
        Dim literal866 As LiteralControl = __BuildControl__control866()
        parser.AddParsedSubObject(literal866)
        Dim ctrlAddSharedPasswordList As RadioButtonList = __BuildControlAddSharedPasswordList()
        parser.AddParsedSubObject(ctrlAddSharedPasswordList)
        Dim literal870 As LiteralControl = __BuildControl__control870()
        parser.AddParsedSubObject(literal870)
        Dim ctrlSharedPasswordListTitle As TextBox = __BuildControlSharedPasswordListTitle()
        parser.AddParsedSubObject(ctrlSharedPasswordListTitle)
        Dim literal871 As LiteralControl = __BuildControl__control871()
        parser.AddParsedSubObject(literal871)
        Dim ctrlShowAccountTypeLabel As RadioButtonList = __BuildControlShowAccountTypeLabel()
        parser.AddParsedSubObject(ctrlShowAccountTypeLabel)
        Dim literal875 As LiteralControl = __BuildControl__control875()
        parser.AddParsedSubObject(literal875)
        Dim ctrlNewPasswordListPermissions As RadioButtonList = __BuildControlNewPasswordListPermissions()
        parser.AddParsedSubObject(ctrlNewPasswordListPermissions)
        Dim literal880 As LiteralControl = __BuildControl__control880()
        parser.AddParsedSubObject(literal880)
        Dim ctrlNestedPasswordLists As RadioButtonList = __BuildControlNestedPasswordLists()
        parser.AddParsedSubObject(ctrlNestedPasswordLists)
        Dim literal884 As LiteralControl = __BuildControl__control884()
        parser.AddParsedSubObject(literal884)
        Dim ctrlAllowMultiplePermissions As RadioButtonList = __BuildControlAllowMultiplePermissions()
        parser.AddParsedSubObject(ctrlAllowMultiplePermissions)
        Dim literal888 As LiteralControl = __BuildControl__control888()
        parser.AddParsedSubObject(literal888)
        Dim ctrlAllowViewPasswordListPermissions As RadioButtonList = __BuildControlAllowViewPasswordListPermissions()
        parser.AddParsedSubObject(ctrlAllowViewPasswordListPermissions)
        Dim literal892 As LiteralControl = __BuildControl__control892()
        parser.AddParsedSubObject(literal892)
        Dim ctrlAutoListAdminAccess As RadComboBox = __BuildControlAutoListAdminAccess()
        parser.AddParsedSubObject(ctrlAutoListAdminAccess)
        Dim literal897 As LiteralControl = __BuildControl__control897()
        parser.AddParsedSubObject(literal897)
        Dim ctrlDeletedPasswordListAlert As RadComboBox = __BuildControlDeletedPasswordListAlert()
        parser.AddParsedSubObject(ctrlDeletedPasswordListAlert)
        ' Attached last so that its closing </div> follows all the options.
        Dim literal901 As LiteralControl = __BuildControl__control901()
        parser.AddParsedSubObject(literal901)
        Dim traceData(4) As Object
        traceData(0) = pageView
        traceData(1) = Nothing
        traceData(2) = 146749
        traceData(3) = 36399
        traceData(4) = False
        ' The finished page view is reported only after all of its children have been attached.
        Me.__PageInspector_SetTraceData(traceData)
        Return pageView
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control902() As LiteralControl
        ' This literal is not added by __BuildControlPasswordListOptionsPage. It holds the HTML
        ' comments that mark where this tab ends and the Password Options tab begins.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password Options Tab -->" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 183148
        traceData(3) = 139
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control903() As LiteralControl
        ' Opens the padded div for the Password Options tab and writes its introduction and first
        ' question. The trailing &nbsp; keeps whatever control follows on the same line as the
        ' bold question.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for Password records in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Synchronize the 'Deleted' status of Linked Password records across all affected Password Lists:</strong>&nbsp;")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 183348
        traceData(3) = 346
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function
End Class
End Namespace
