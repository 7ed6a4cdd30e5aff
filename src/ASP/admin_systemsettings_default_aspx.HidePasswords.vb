' Builds the server controls and static HTML fragments for the part of the system settings page
' that covers password masking length, the fields hidden from users requesting access, whether
' users with only Guest or View permission may create password records, and automatic hiding of
' visible passwords. Each builder creates one control, stores it in the page's matching field
' where one exists, applies the page stylesheet skin before setting its own properties, and
' returns it to its caller. The list builders fill their items collection through helper subs that
' add the options in a fixed order. The two div builders assemble their children through
' IParserAccessor, so literals and text boxes render in sequence. The auto-hide mode list runs a
' client script on click, and the set-time and complexity panels start shown and hidden
' respectively, matching the preselected mode T.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns a static HTML fragment: the zero-means-disabled hint for the setting just before it,
    ''' line breaks for spacing, and the bold heading for the masking length box built next.
    ''' LiteralControl renders the text as given, so the entity and tags reach the browser
    ''' unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control941() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When Password masking is displayed on the grid views (*****) show a fixed character length of:</strong><br />" & vbCrLf & "                        ")
        ' Passes the literal to the page's __PageInspector_SetTraceData with a fixed array of
        ' values. Every builder here that returns a Control makes this call; the ListItem builders
        ' skip it because ListItem is not a Control.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 189521, 243, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the text box for the fixed number of mask characters shown in grid views; the hint
    ''' rendered after it says 0 keeps the real length.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordMaskingLength() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' The field is assigned before any setup, so page code reading PasswordMaskingLength gets
        ' this same instance with every property set below.
        PasswordMaskingLength = textBox
        ' The skin is applied first so that the ID, MaxLength, width and style assigned afterwards
        ' override skin values instead of being replaced by them.
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PasswordMaskingLength"
        ' MaxLength only caps how many characters the browser accepts; the entry still arrives as
        ' a string that page code has to convert to a number.
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Set through IAttributeAccessor, this style string is written verbatim into the rendered
        ' tag's style attribute, separately from the Width property above.
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 189764, 124, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control942() As Global.System.Web.UI.LiteralControl
        ' Ends the masking-length hint, which explains what 0 means for the box before it, and
        ' opens the heading for the request-access field list.
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to show actual length" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users are 'Requesting Access' to passwords, hide the following fields due to possible sensitive information being stored in them:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 189888, 294, True})
        Return literal
    End Function

    ''' <summary>
    ''' The three request-access items all carry the same Value of True, so checked fields can be
    ''' told apart only by Text or by position, not by value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control944() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "UserName"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control945() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Description"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control946() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Notes"
        Return item
    End Function

    ''' <summary>
    ''' Adds UserName, Description and Notes in that order; any code that maps checked items by
    ''' index depends on this order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control943(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim userNameItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control944()
        __ctrl.Add(userNameItem)
        Dim descriptionItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control945()
        __ctrl.Add(descriptionItem)
        Dim notesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control946()
        __ctrl.Add(notesItem)
    End Sub

    ''' <summary>
    ''' Builds the check box list of fields to hide from users requesting access. No item is
    ''' preselected, so the first render shows all three unchecked until page code sets them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideFieldsRequestAccess() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim checkBoxList As New Global.System.Web.UI.WebControls.CheckBoxList()
        HideFieldsRequestAccess = checkBoxList
        checkBoxList.ApplyStyleSheetSkin(Me)
        checkBoxList.ID = "HideFieldsRequestAccess"
        ' Horizontal direction lays the three check boxes out in one row instead of stacking them.
        checkBoxList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The helper fills the Items collection owned by this list, after the skin and ID are set.
        __BuildControl__control943(checkBoxList.Items)
        Me.__PageInspector_SetTraceData(New Object() {checkBoxList, Nothing, 190182, 376, False})
        Return checkBoxList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control947() As Global.System.Web.UI.LiteralControl
        ' Heading for the guest-create option. It ends with a non-breaking space so the info icon
        ' built next sits on the same line as the text.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />       " & vbCrLf & vbCrLf & "                         <strong>Allow users to create password records when they only have Guest permissions to the Password List:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 190558, 197, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the comment icon whose tooltip explains when Guest permissions apply; it only informs
    ''' and holds no value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Image5 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image5"
        ' The tilde path is resolved against the application root when rendered, so the icon path
        ' does not depend on the page's folder.
        image.ImageUrl = "~/images/comment.png"
        ' AbsMiddle lines the icon up with the middle of the surrounding heading text.
        image.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        image.ToolTip = "Guest permissions are applied to a Password List when access to individual password records is granted"
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 190755, 208, False})
        Return image
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control948() As Global.System.Web.UI.LiteralControl
        ' Line break and indentation that move the Yes/No list below the heading.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 190963, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Yes is marked Selected, so on a first request the guest-create option shows Yes. On a
    ''' postback the list takes its selection from the posted value instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control950() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' The values are the strings True and False, so SelectedValue can be converted directly
        ' with Boolean.Parse.
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control951() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes before No; with Yes first and preselected, SelectedIndex starts at 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control949(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control950()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control951()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list that decides whether users with only Guest permission on a Password
    ''' List may create password records.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGuestCanCreatePasswords() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioButtonList As New Global.System.Web.UI.WebControls.RadioButtonList()
        GuestCanCreatePasswords = radioButtonList
        radioButtonList.ApplyStyleSheetSkin(Me)
        radioButtonList.ID = "GuestCanCreatePasswords"
        ' Horizontal direction puts Yes and No side by side.
        radioButtonList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control949(radioButtonList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioButtonList, Nothing, 191021, 308, False})
        Return radioButtonList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control952() As Global.System.Web.UI.LiteralControl
        ' Heading for the view-create option, followed by a break so the list starts on its own
        ' line.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to create password records when they only have View permissions to the Password List:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 191329, 240, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control954() As Global.System.Web.UI.WebControls.ListItem
        ' As with the guest option, Yes is preselected for a first request and its value is the
        ' string True.
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control955() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No, so both Yes/No lists share the same index layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control953(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control954()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control955()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list that decides whether users with only View permission on a Password
    ''' List may create password records.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlViewCanCreatePasswords() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioButtonList As New Global.System.Web.UI.WebControls.RadioButtonList()
        ViewCanCreatePasswords = radioButtonList
        radioButtonList.ApplyStyleSheetSkin(Me)
        radioButtonList.ID = "ViewCanCreatePasswords"
        radioButtonList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control953(radioButtonList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioButtonList, Nothing, 191569, 307, False})
        Return radioButtonList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control956() As Global.System.Web.UI.LiteralControl
        ' Heading for the auto-hide settings; the heading states that the values entered below are
        ' in seconds.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                                           " & vbCrLf & "                        <strong>Automatically hide visible passwords based on the following conditions (in seconds):</strong>&nbsp;<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 191876, 250, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control958() As Global.System.Web.UI.WebControls.ListItem
        ' Mode T (Set Time) is the preselected choice, which matches HP_SetTime starting visible
        ' and HP_Complexity starting hidden.
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "T"
        item.Selected = True
        item.Text = "Set Time"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control959() As Global.System.Web.UI.WebControls.ListItem
        ' Mode C selects the complexity-based panel, whose five boxes are built further down.
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "C"
        item.Text = "Password Complexity"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control960() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' Mode L selects password length as the condition.
        item.Value = "L"
        item.Text = "Password Length"
        Return item
    End Function

    ''' <summary>
    ''' Adds T, C and L in that order, giving Set Time index 0, Password Complexity index 1 and
    ''' Password Length index 2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control957(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim setTimeItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control958()
        __ctrl.Add(setTimeItem)
        Dim complexityItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control959()
        __ctrl.Add(complexityItem)
        Dim lengthItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control960()
        __ctrl.Add(lengthItem)
    End Sub

    ''' <summary>
    ''' Builds the auto-hide mode list; page code reading SelectedValue receives one of the single
    ''' letters T, C or L.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidePasswordsRadioButton() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioButtonList As New Global.System.Web.UI.WebControls.RadioButtonList()
        HidePasswordsRadioButton = radioButtonList
        radioButtonList.ApplyStyleSheetSkin(Me)
        radioButtonList.ID = "HidePasswordsRadioButton"
        radioButtonList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The onclick attribute is rendered on the list's outer element, so a click on any option
        ' runs the client function showHidePasswordsOptions in the browser. AutoPostBack is not
        ' set, so choosing a mode does not post the form by itself.
        DirectCast(radioButtonList, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showHidePasswordsOptions();")
        __BuildControl__control957(radioButtonList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioButtonList, Nothing, 192126, 447, False})
        Return radioButtonList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control961() As Global.System.Web.UI.LiteralControl
        ' Only a line break and indentation; it spaces out the rendered markup and carries no
        ' content.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 192573, 28, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control962() As Global.System.Web.UI.LiteralControl
        ' Indentation rendered inside the Set Time div before its text box.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 192697, 30, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the seconds box for the Set Time mode; the hint after it says 0 disables automatic
    ''' hiding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoHidePasswords() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        AutoHidePasswords = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "AutoHidePasswords"
        textBox.MaxLength = 100
        ' Same 150-pixel width and top margin as the masking length box, so the two number fields
        ' line up visually.
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 192727, 120, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control963() As Global.System.Web.UI.LiteralControl
        ' Hint placed after the seconds box inside the same div, so it shows and hides with the
        ' box.
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 192847, 52, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Set Time panel as a plain div containing the indent literal, the seconds box and
    ''' its hint, in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHP_SetTime() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        HP_SetTime = div
        div.ID = "HP_SetTime"
        ' Visible stays True so the div is rendered. Setting it to False would omit the div and
        ' its text box from the output entirely, so the browser could not reveal it and the box
        ' would post no value.
        div.Visible = True
        ' Padding is set as a raw style attribute; this div has no display rule, so it shows on
        ' load.
        DirectCast(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px;")
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control962()
        Dim autoHideTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim trailingLiteral As Global.System.Web.UI.LiteralControl
        ' AddParsedSubObject appends each child to the div's Controls in call order, which is the
        ' order in which they render.
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(leadingLiteral)
        ' The text box is created between the two literals so it renders after the indent and
        ' before the zero hint.
        autoHideTextBox = __BuildControlAutoHidePasswords()
        parser.AddParsedSubObject(autoHideTextBox)
        trailingLiteral = __BuildControl__control963()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 192601, 304, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control964() As Global.System.Web.UI.LiteralControl
        ' Spacing between the Set Time panel and the complexity panel; it renders only whitespace.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 192905, 28, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control965() As Global.System.Web.UI.LiteralControl
        ' Opens the complexity table with a header row naming the five grades from Very Poor to
        ' Excellent. It then leaves the second row's first cell open so that the next text box
        ' renders inside it.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Very Poor</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Weak</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Average</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Strong</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Excellent</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 193032, 749, True})
        Return literal
    End Function

    ''' <summary>
    ''' Each of the five grade boxes is 50 pixels wide, which fits inside the 75-pixel header cells
    ''' above it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlVeryPoorComplexity() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        VeryPoorComplexity = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "VeryPoorComplexity"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 193781, 95, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control966() As Global.System.Web.UI.LiteralControl
        ' Closes the current cell and opens the next one; four identical separators sit between
        ' the five grade boxes.
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 193876, 47, True})
        Return literal
    End Function

    ''' <summary>
    ''' Box for the Weak grade, placed in the second cell under the Weak heading.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlWeakComplexity() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        WeakComplexity = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "WeakComplexity"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 193923, 91, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control967() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 194014, 47, True})
        Return literal
    End Function

    ''' <summary>
    ''' Box for the Average grade, placed in the third cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAverageComplexity() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        AverageComplexity = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "AverageComplexity"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 194061, 94, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control968() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 194155, 47, True})
        Return literal
    End Function

    ''' <summary>
    ''' Box for the Strong grade, placed in the fourth cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStrongComplexity() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        StrongComplexity = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "StrongComplexity"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 194202, 93, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control969() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 194295, 47, True})
        Return literal
    End Function

    ''' <summary>
    ''' Box for the Excellent grade, placed in the last cell before the closing fragment.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcellentComplexity() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ExcellentComplexity = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ExcellentComplexity"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 194342, 96, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control970() As Global.System.Web.UI.LiteralControl
        ' Closes the last cell, the row and the table opened by the header fragment.
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 194438, 108, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Password Complexity panel, which holds one text box per grade inside a two-row
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHP_Complexity() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        HP_Complexity = div
        div.ID = "HP_Complexity"
        ' display: none hides the panel in the browser but keeps it in the output. It therefore
        ' starts hidden to match the preselected Set Time mode, yet its five boxes still render
        ' and post their values.
        DirectCast(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
        ' Local variables are declared out of sequence, but only the order of the
        ' AddParsedSubObject calls below decides the layout.
        Dim tableStartLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control965()
        Dim excellentTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim tableEndLiteral As Global.System.Web.UI.LiteralControl
        Dim veryPoorTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim cellLiteral1 As Global.System.Web.UI.LiteralControl
        Dim weakTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim cellLiteral2 As Global.System.Web.UI.LiteralControl
        Dim averageTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim cellLiteral3 As Global.System.Web.UI.LiteralControl
        Dim strongTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim cellLiteral4 As Global.System.Web.UI.LiteralControl
        ' Render order: the header literal ending in an open cell, the VeryPoor box, a separator,
        ' Weak, a separator, Average, a separator, Strong, a separator, Excellent, then the
        ' closing literal. This gives five cells under the five headings. Moving any call puts a
        ' box under the wrong heading or leaves the table tags unbalanced.
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(tableStartLiteral)
        veryPoorTextBox = __BuildControlVeryPoorComplexity()
        parser.AddParsedSubObject(veryPoorTextBox)
        cellLiteral1 = __BuildControl__control966()
        parser.AddParsedSubObject(cellLiteral1)
        weakTextBox = __BuildControlWeakComplexity()
        parser.AddParsedSubObject(weakTextBox)
        cellLiteral2 = __BuildControl__control967()
        parser.AddParsedSubObject(cellLiteral2)
        averageTextBox = __BuildControlAverageComplexity()
        parser.AddParsedSubObject(averageTextBox)
        cellLiteral3 = __BuildControl__control968()
        parser.AddParsedSubObject(cellLiteral3)
        strongTextBox = __BuildControlStrongComplexity()
        parser.AddParsedSubObject(strongTextBox)
        cellLiteral4 = __BuildControl__control969()
        parser.AddParsedSubObject(cellLiteral4)
        excellentTextBox = __BuildControlExcellentComplexity()
        parser.AddParsedSubObject(excellentTextBox)
        tableEndLiteral = __BuildControl__control970()
        parser.AddParsedSubObject(tableEndLiteral)
        ' The div is passed to the page's __PageInspector_SetTraceData only after all eleven
        ' children are added.
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 192933, 1619, False})
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control971() As Global.System.Web.UI.LiteralControl
        ' Trailing whitespace after the complexity panel; like the other spacing literals, it
        ' renders only a line break and indentation.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 194552, 28, True})
        Return literal
    End Function
End Class
End Namespace
