' Supplies the later half of the allowed-IP-ranges tab and the start of the API settings tab of
' the system settings page. __BuildControlAllowedIPPage assembles the tab as a page view by adding
' literals and controls in render order. The literals carry raw HTML fragments that open
' fieldsets, tables and cells, which the next control fills and a later literal closes, so the
' call order defines valid markup. Combo items, controls and literals report to
' __PageInspector_SetTraceData before being returned, while the Yes/No list items do not.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Authentication option with value code 5. Codes in this picker do not follow the item order,
    ''' so any code reading the choice must go by Value, not by index.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "5"
        ' The array literal holds the same five values the other builders fill slot by slot: the
        ' item, Nothing, two integers and the False flag used for non-literal controls.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46442, 65, False})
        Return item
    End Function

    ''' <summary>
    ''' Value 6 directly follows the previous code, unlike the gaps further down the list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RSA SecurID Authentication"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46541, 71, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ScramblePad Authentication"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46646, 71, False})
        Return item
    End Function

    ''' <summary>
    ''' Emailed temporary PIN option with code 10, which comes right after code 7. The values jump,
    ''' so treat them as identifiers rather than positions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46751, 70, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46855, 70, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Push Authentication"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46959, 69, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47062, 68, False})
        Return item
    End Function

    ''' <summary>
    ''' One-time password option with code 18. It is added at index 18 by
    ''' __BuildControl__control170, so for this item index and code coincide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47164, 63, False})
        Return item
    End Function

    ''' <summary>
    ''' Separate-password option with code 8. It is the 20th item added by
    ''' __BuildControl__control170 (index 19) while its value is 8, the clearest case of list
    ''' position and value diverging.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Separate Password"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47261, 62, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47357, 66, False})
        Return item
    End Function

    ''' <summary>
    ''' Last option, code 21, added at index 21. As with code 18, the match between index and value
    ''' here does not hold across the list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47457, 67, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds twenty-two items, from __BuildControl__control171 through __BuildControl__control192,
    ''' in the numeric order of the factory names. That order is both the display order and the
    ''' index order of DeniedIPAuthOption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(__BuildControl__control171())
        __ctrl.Add(__BuildControl__control172())
        __ctrl.Add(__BuildControl__control173())
        __ctrl.Add(__BuildControl__control174())
        __ctrl.Add(__BuildControl__control175())
        __ctrl.Add(__BuildControl__control176())
        __ctrl.Add(__BuildControl__control177())
        __ctrl.Add(__BuildControl__control178())
        __ctrl.Add(__BuildControl__control179())
        __ctrl.Add(__BuildControl__control180())
        __ctrl.Add(__BuildControl__control181())
        __ctrl.Add(__BuildControl__control182())
        __ctrl.Add(__BuildControl__control183())
        __ctrl.Add(__BuildControl__control184())
        __ctrl.Add(__BuildControl__control185())
        __ctrl.Add(__BuildControl__control186())
        __ctrl.Add(__BuildControl__control187())
        __ctrl.Add(__BuildControl__control188())
        __ctrl.Add(__BuildControl__control189())
        __ctrl.Add(__BuildControl__control190())
        __ctrl.Add(__BuildControl__control191())
        __ctrl.Add(__BuildControl__control192())
    End Sub

    ''' <summary>
    ''' Builds the DeniedIPAuthOption picker with the Metro skin and a width of 330 pixels, then
    ''' fills it with the twenty-two authentication options.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDeniedIPAuthOption() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        DeniedIPAuthOption = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "DeniedIPAuthOption"
        combo.Skin = "Metro"
        ' With CausesValidation False, if this combo posts back, the page validators are not run
        ' for that postback.
        combo.CausesValidation = False
        combo.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxHeight caps the drop-down at 300 pixels, so the twenty-two options scroll inside it
        ' instead of extending past the page.
        combo.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control170(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 44992, 2624, False})
        Return combo
    End Function

    ''' <summary>
    ''' Label for the inactivity timeout, stating that the value is in minutes and applies to
    ''' sessions outside the allowed IP ranges set above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Inactivity Time Out for sessions outside the Allowed IP Ranges above (mins)</strong>:" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                           ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47616, 232, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the RemoteInactivityTimeout text box with initial text "0". Text stays a string; it
    ''' has no numeric type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteInactivityTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        RemoteInactivityTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RemoteInactivityTimeout"
        ' MaxLength renders as the input's maxlength attribute, which limits typing in the browser
        ' to 100 characters.
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(230.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 47848, 102, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the fieldset of the allowed-IP section, then opens the API allowed-ranges fieldset,
    ''' whose text says out-of-range API requests get HTTP 403. It ends inside an open table cell
    ''' for the text box added after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             <br />" & vbCrLf &
            "                       </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">API Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Passwordstate API below - a HTTP Status Code 403 (Forbidden) will be return if outside of these IP Range(s).<br /><br />" & vbCrLf &
            "                            <strong>Note :</strong> Each individual Password List can also have their own specific Allowed IP Ranges by editing the settings for the Password List, and specifying network ranges under the API Key & Settings tab<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47950, 882, True})
        Return literal
    End Function

    ''' <summary>
    ''' Multi-line box for the API ranges: with TextBoxMode.MultiLine the TextBox renders a
    ''' textarea, here 950 pixels wide with 7 visible rows. No MaxLength is set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        APIAllowedIPRanges = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "APIAllowedIPRanges"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(950.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        textBox.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 48832, 110, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the API cell, table and fieldset, then opens the emergency-access fieldset, whose
    ''' text says out-of-range requests see a not-found page. It ends inside another open cell for
    ''' EmergencyAllowedIPRanges.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                          <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">Emergency Access Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Emergency Access Login page - a HTTP 404 page doesn't exist will be return if outside of these IP Range(s).<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 48942, 724, True})
        Return literal
    End Function

    ''' <summary>
    ''' Same layout as the API ranges box: 950 pixels wide, multi-line, 7 rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmergencyAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        EmergencyAllowedIPRanges = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "EmergencyAllowedIPRanges"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(950.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        textBox.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 49666, 116, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the emergency cell, table and fieldset and the div wrapping the tab content, which
    ''' ends the tab's markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49782, 203, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the AllowedIPPage tab; each child builder also assigns its own page field, so
    ''' building the tab populates those fields. From __BuildControlDeniedIPAuthOption onward,
    ''' controls and literals alternate, and each literal ends inside a cell or fieldset that the
    ''' following control fills. Inserting a control elsewhere or dropping a literal leaves
    ''' unbalanced HTML.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowedIPPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        AllowedIPPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "AllowedIPPage"
        ' The cast to IParserAccessor reaches AddParsedSubObject, which a control exposes through
        ' that interface rather than as a public method. Children go into the page view's Controls
        ' in call order, which is their render order.
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(__BuildControl__control168())
        parser.AddParsedSubObject(__BuildControlAllowedIPRanges())
        parser.AddParsedSubObject(__BuildControl__control169())
        parser.AddParsedSubObject(__BuildControlDeniedIPAuthOption())
        parser.AddParsedSubObject(__BuildControl__control193())
        parser.AddParsedSubObject(__BuildControlRemoteInactivityTimeout())
        parser.AddParsedSubObject(__BuildControl__control194())
        parser.AddParsedSubObject(__BuildControlAPIAllowedIPRanges())
        parser.AddParsedSubObject(__BuildControl__control195())
        parser.AddParsedSubObject(__BuildControlEmergencyAllowedIPRanges())
        parser.AddParsedSubObject(__BuildControl__control196())
        ' The page view reports after all eleven children are attached, with False in the last
        ' slot like the other controls.
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 43045, 6962, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Contains only HTML comment markers between tabs; they appear in the page source and show
    ''' nothing on screen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Allowed IP Address Ranges Tab -->" & vbCrLf & vbCrLf &
            "                <!-- Beginning of API Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50007, 130, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens the API tab's padded div and the General API Settings fieldset, then the prompt about
    ''' allowing the PreventAuditing parameter, so the radio list that follows renders under that
    ''' prompt.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">   " & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">General API Settings</legend>" & vbCrLf &
            "                                <strong>Allow the use of the 'PreventAuditing' parameter when retrieving passwords via the API:</strong>&nbsp;<br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50189, 408, True})
        Return literal
    End Function

    ''' <summary>
    ''' Yes maps to the string "True", which Boolean.Parse accepts without regard to case.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No maps to "False". These list items skip the trace call that the combo items make.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes and then No. Neither item sets Selected, so until a value is assigned or posted,
    ''' the list's SelectedIndex is -1 and SelectedItem is Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control199(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(__BuildControl__control200())
        __ctrl.Add(__BuildControl__control201())
    End Sub

    ''' <summary>
    ''' Builds AllowPreventAuditing with the same steps as the other radio lists: field, skin, ID,
    ''' horizontal layout, items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowPreventAuditing() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        AllowPreventAuditing = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AllowPreventAuditing"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control199(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 50597, 349, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Prompt for the option that shows the menu for toggling the visibility of web API IDs to
    ''' password list administrators only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                <strong>Enable the 'Toggle Visibility of Web API IDs' menu for Password List Administrators only:</strong>" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50946, 213, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' A second, separate Yes/No pair, for ShowAPIToggleAdmins. Selected is a property of each
    ''' ListItem, so sharing item objects between lists would tie their selections together; each
    ''' list gets fresh items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control203(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(__BuildControl__control204())
        __ctrl.Add(__BuildControl__control205())
    End Sub

    ''' <summary>
    ''' ShowAPIToggleAdmins radio list, built like AllowPreventAuditing and likewise starting with
    ''' no selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowAPIToggleAdmins() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        ShowAPIToggleAdmins = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ShowAPIToggleAdmins"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control203(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 51159, 300, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Closes the general API fieldset and opens the Anonymous API fieldset. Its prompt notes that
    ''' anonymous calls need an API key, either per password list or system wide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                        </fieldset>" & vbCrLf & vbCrLf &
            "                        <br /> " & vbCrLf & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Anonymous API Settings & Key</legend>" & vbCrLf &
            "                             <strong>Allow users to make calls to the Anonymous API:</strong>&nbsp;(The Anonymous API Requires the use of API Keys - either per Password List API Key, or System Wide API Key below.)<br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 51459, 479, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Yes/No items for AnonAPIAllowed, again with neither preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control207(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(__BuildControl__control208())
        __ctrl.Add(__BuildControl__control209())
    End Sub

    ''' <summary>
    ''' AnonAPIAllowed radio list; its selected value is "True" or "False", taken from the items
    ''' above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAnonAPIAllowed() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        AnonAPIAllowed = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AnonAPIAllowed"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control207(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 51938, 343, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Opens a table with zero padding and spacing and a top-aligned cell 65 pixels wide and 35
    ''' high, then ends inside that cell. Whatever follows renders in the cell until a later literal
    ''' closes the row and the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                             <br />" & vbCrLf & vbCrLf &
            "                            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 52281, 238, True})
        Return literal
    End Function

End Class
End Namespace
