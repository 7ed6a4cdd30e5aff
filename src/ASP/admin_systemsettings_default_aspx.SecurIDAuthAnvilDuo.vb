' Builds one stretch of an admin settings page's control tree: Yes/No radio lists, text boxes, an
' image button and static HTML fragments for several two-factor settings sections. Each control
' builder creates its control, stores it in the matching page field, applies the style sheet skin,
' sets its ID and properties, fills any list through a helper, passes it to
' __PageInspector_SetTraceData and returns it. Item helpers add a "True"/"Yes" item and then a
' "False"/"No" item, with exactly one marked Selected. The LiteralControl builders open and close
' fieldsets, tables and cells around those controls, so the output is valid HTML only if fragments
' and controls are added to the parent in the order their tags imply.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Creates the AutoPopSecurIDUserID list. Unlike the other lists here, its Yes/No items and
        ''' default choice are set in __BuildControl__control311 rather than in a helper defined in
        ''' this file.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAutoPopSecurIDUserID() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            ' Assigning the field before configuring the control gives the rest of the page class
            ' a typed reference to this exact instance; every builder below does the same for its
            ' own field.
            Me.AutoPopSecurIDUserID = ctrl
            ' ApplyStyleSheetSkin copies the page's style sheet theme skin for RadioButtonList
            ' onto the control. Because it runs first, the properties set on the following lines
            ' override any value the skin supplies for them.
            ctrl.ApplyStyleSheetSkin(Me)
            ' Posted form field names and lookups by ID derive from this string, so renaming it
            ' breaks anything that finds the control or its posted value by
            ' "AutoPopSecurIDUserID".
            ctrl.ID = "AutoPopSecurIDUserID"
            ' Horizontal layout renders the Yes and No buttons side by side in a single row
            ' instead of stacked one above the other.
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ' The helper adds straight into this list's own Items collection, so no separate
            ' collection has to be copied in afterwards.
            Me.__BuildControl__control311(ctrl.Items)
            ' Hands the finished control, with fixed numeric arguments, to
            ' __PageInspector_SetTraceData. Throughout this class, literal fragments pass True as
            ' the last element and server controls pass False.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80889, 321, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Static markup that follows the auto-populate list: two line breaks and the bold prompt
        ''' for the SecurIDUserIDReadOnly question. The text is emitted verbatim, so any tag added
        ''' here must also be closed here or in a neighbouring fragment.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control314() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                            <strong>Make the SecurID UserID field on the login screen is read only:</strong>" & vbCrLf &
                "                            <br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81210, 218, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Yes item of the SecurIDUserIDReadOnly list. Value "True" is what the list's
        ''' SelectedValue returns when Yes is chosen. Text is only the label the user sees.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control316() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' No item. Selected = True makes "False" the initial choice, so a fresh list shows No
        ''' checked until the page sets another value or posted data replaces it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control317() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes, then No, giving index 0 = "True" and index 1 = "False". Any code that selects
        ''' or reads the list by index rather than by value depends on this order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control315(ByVal __ctrl As ListItemCollection)
            Dim firstItem As ListItem = Me.__BuildControl__control316()
            __ctrl.Add(firstItem)
            Dim secondItem As ListItem = Me.__BuildControl__control317()
            __ctrl.Add(secondItem)
        End Sub

        ''' <summary>
        ''' Builds SecurIDUserIDReadOnly with the same steps as the other radio lists. Because its
        ''' items come from __BuildControl__control315, it starts on "False".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSecurIDUserIDReadOnly() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            Me.SecurIDUserIDReadOnly = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurIDUserIDReadOnly"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control315(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81428, 322, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Prompt markup for the FormsSecurIDOnly option. The warning about matching user IDs and
        ''' ignored preferences is plain text only; nothing in this method checks or enforces it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control318() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                            <strong>When using the Forms-Based Authentication version of Passwordstate and a SecurID authentication option above, show just the SecurID authentication screen on initial login:</strong> (by selecting this option, your UserIDs in Passwordstate must match your SecurID UserIDs, and any User Preferences or User Account Policies for Authentication will be ignored)" & vbCrLf &
                "                            <br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81750, 502, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Yes item for FormsSecurIDOnly, not preselected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control320() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' No item, preselected, so FormsSecurIDOnly defaults to "False" like the read-only lists
        ''' above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control321() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Same Yes-then-No order as the other item helpers, so index 1 always holds the default
        ''' "False" item here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control319(ByVal __ctrl As ListItemCollection)
            Dim firstItem As ListItem = Me.__BuildControl__control320()
            __ctrl.Add(firstItem)
            Dim secondItem As ListItem = Me.__BuildControl__control321()
            __ctrl.Add(secondItem)
        End Sub

        ''' <summary>
        ''' Builds FormsSecurIDOnly, filled by __BuildControl__control319, so the initial selection
        ''' is "False".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFormsSecurIDOnly() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            Me.FormsSecurIDOnly = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FormsSecurIDOnly"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control319(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82252, 317, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the div and fieldset of the previous section, then opens a new fieldset with its
        ''' legend, instructions and a two-column table. It ends inside an open td.
        ''' __BuildControl__control323 begins with the matching &lt;/td&gt;, so the control meant
        ''' for that cell, AuthAnvilURL, belongs between the two.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control322() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                        </div>" & vbCrLf &
                "                    </fieldset>" & vbCrLf & vbCrLf &
                "                    <br />" & vbCrLf & vbCrLf &
                "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
                "                    <legend class=""title"">AuthAnvil Two-Factor Settings</legend>" & vbCrLf &
                "                        <div style=""padding: 10px;"">" & vbCrLf &
                "                            <strong>Specify your AuthAnvil Web Services URL and SiteID here:</strong> (the AuthAnvil URL is generally in the format of https://yourFullyQualifiedDomain.com/AuthAnvil/sas.asmx)" & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                                <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""width: 110px;""><strong>AuthAnvil URL</strong>:&nbsp;</td>" & vbCrLf &
                "                                    <td>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82569, 815, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box for the AuthAnvil URL value, starting empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAuthAnvilURL() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.AuthAnvilURL = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AuthAnvilURL"
            ' MaxLength 100 is rendered as a maxlength attribute, so the limit applies in the
            ' browser while the user types or pastes. For example, a 120-character URL is stopped
            ' at its first 100 characters.
            ctrl.MaxLength = 100
            ' The R suffix makes 300.0 a Double, as this Unit constructor requires. With
            ' UnitType.Pixel the box renders with width:300px in its style attribute.
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ' With empty Text the box shows nothing until page code assigns a value. On postback,
            ' the posted input replaces this initial text.
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83384, 98, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the URL cell and row, then opens the SiteID row and leaves its value cell open
        ''' for AuthAnvilSiteID. __BuildControl__control324 supplies the closing &lt;/td&gt;.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control323() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""width: 110px;""><strong>AuthAnvil SiteID</strong>:&nbsp;</td>" & vbCrLf &
                "                                    <td>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83482, 233, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box for AuthAnvilSiteID with the same 100-character browser limit, 300-pixel width
        ''' and empty start as AuthAnvilURL.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAuthAnvilSiteID() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.AuthAnvilSiteID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AuthAnvilSiteID"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83715, 101, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the AuthAnvil table, then adds the bold prompt for AuthAnvilUsernameAutoPop,
        ''' ending with indentation where the list is rendered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control324() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                            </table>" & vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                            <strong>Auto-populate the AuthAnvil Username field for the user:</strong>" & vbCrLf &
                "                            <br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83816, 331, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' This Yes item is the one preselected, unlike the Yes items of the read-only lists, so
        ''' the auto-populate option starts on "True".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control326() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' No item, left unselected so that only one item in the list is marked Selected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control327() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Yes then No again; here the preselected item sits at index 0 instead of index 1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control325(ByVal __ctrl As ListItemCollection)
            Dim firstItem As ListItem = Me.__BuildControl__control326()
            __ctrl.Add(firstItem)
            Dim secondItem As ListItem = Me.__BuildControl__control327()
            __ctrl.Add(secondItem)
        End Sub

        ''' <summary>
        ''' Builds AuthAnvilUsernameAutoPop from __BuildControl__control325, so its initial
        ''' selection is "True".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAuthAnvilUsernameAutoPop() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            Me.AuthAnvilUsernameAutoPop = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AuthAnvilUsernameAutoPop"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control325(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84147, 325, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Prompt markup for the AuthAnvilUsernameReadOnly question, set off from the previous list
        ''' by two line breaks.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control328() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                            <strong>Make the AuthAnvil Username field on the login screen read only:</strong>" & vbCrLf &
                "                            <br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84472, 219, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control330() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' No item preselected, so AuthAnvilUsernameReadOnly starts on "False".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control331() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Fills the given collection with Yes then No, the default being the second item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control329(ByVal __ctrl As ListItemCollection)
            Dim firstItem As ListItem = Me.__BuildControl__control330()
            __ctrl.Add(firstItem)
            Dim secondItem As ListItem = Me.__BuildControl__control331()
            __ctrl.Add(secondItem)
        End Sub

        ''' <summary>
        ''' Builds AuthAnvilUsernameReadOnly from __BuildControl__control329, starting on "False".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAuthAnvilUsernameReadOnly() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            Me.AuthAnvilUsernameReadOnly = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AuthAnvilUsernameReadOnly"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control329(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84691, 326, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the AuthAnvil fieldset, opens the next section's fieldset, intro text and table,
        ''' and leaves the Integration Key cell open for DuoIntegrationKey.
        ''' __BuildControl__control333 closes that cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control332() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                            " & vbCrLf &
                "                        </div>" & vbCrLf &
                "                    </fieldset>" & vbCrLf & vbCrLf &
                "                    <br />" & vbCrLf & vbCrLf &
                "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
                "                    <legend class=""title"">Duo Security Two-Factor Settings</legend>" & vbCrLf &
                "                        <div style=""padding: 10px;"">" & vbCrLf &
                "                            Enter your Duo Security Authentication API settings below." & vbCrLf &
                "                            <br /><br />" & vbCrLf & vbCrLf &
                "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""width: 110px;""><strong>Integration Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
                "                                    <td>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85017, 733, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Integration key box. It uses normal text mode, so its value is shown in clear and
        ''' written back into the markup on each render.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDuoIntegrationKey() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.DuoIntegrationKey = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DuoIntegrationKey"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85750, 103, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the integration key row and opens the Secret Key row, leaving its cell open. That
        ''' cell holds both DuoSecretKey and ToggleDuoSecretKeyButton before
        ''' __BuildControl__control335 closes it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control333() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""width: 110px;""><strong>Secret Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
                "                                    <td>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85853, 233, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Secret key box. It differs from the other text boxes by its masking and autocomplete
        ''' settings.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDuoSecretKey() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.DuoSecretKey = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DuoSecretKey"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ' Password mode renders input type="password", which masks what is typed. ASP.NET also
            ' does not write Text back into a password box, so after any postback the field
            ' renders empty even if a value was entered or assigned to Text.
            ctrl.TextMode = TextBoxMode.Password
            ctrl.Text = ""
            ' AutoCompleteType.Disabled asks the control itself to switch off browser autocomplete
            ' for this field.
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            ' SetAttribute through IAttributeAccessor puts autocomplete="off" into the control's
            ' attribute collection, so the attribute is written into the markup exactly as given,
            ' alongside the property above.
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86086, 165, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Only a line break and indentation, separating the secret key box from the toggle button
        ''' in the same table cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control334() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86251, 42, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Image button placed next to the secret key box. Its click handling is wired elsewhere;
        ''' this method only builds and configures it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlToggleDuoSecretKeyButton() As ImageButton
            Dim ctrl As ImageButton = New ImageButton()
            Me.ToggleDuoSecretKeyButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ToggleDuoSecretKeyButton"
            ' The leading ~ is resolved against the application root when rendered. Even though
            ' this page sits under admin/systemsettings, the image is still taken from
            ' images/zoomin.png at the root.
            ctrl.ImageUrl = "~/images/zoomin.png"
            ' AbsMiddle aligns the icon's middle with the middle of the adjacent text box instead
            ' of its baseline.
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ToolTip = "Click to toggle visibility"
            ' CausesValidation False makes a click post back without running the page's
            ' validators. The toggle therefore still works while other fields on this settings
            ' page fail validation.
            ctrl.CausesValidation = False
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86293, 180, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the secret key cell and row, then opens the API HostName row with its value cell
        ''' left open for DuoAPIHostName.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control335() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td style=""width: 110px;""><strong>API HostName</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
                "                                    <td>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86473, 273, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Host name box: plain text, 100-character browser limit, 300 pixels wide, initially
        ''' empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDuoAPIHostName() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Me.DuoAPIHostName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DuoAPIHostName"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86746, 100, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes this section's table and adds the prompt for the DuoUsernameReadOnly question.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control336() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                            </table>" & vbCrLf & vbCrLf &
                "                             <br /> " & vbCrLf &
                "                            <strong>Make the Duo Push Username field on the login screen is read only:</strong>" & vbCrLf &
                "                            <br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86846, 343, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Yes preselected. DuoUsernameReadOnly therefore starts on "True", whereas
        ''' SecurIDUserIDReadOnly and AuthAnvilUsernameReadOnly start on "False".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control338() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' No item, unselected, keeping a single default per list.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control339() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Yes then No, the preselected "True" item at index 0.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control337(ByVal __ctrl As ListItemCollection)
            Dim firstItem As ListItem = Me.__BuildControl__control338()
            __ctrl.Add(firstItem)
            Dim secondItem As ListItem = Me.__BuildControl__control339()
            __ctrl.Add(secondItem)
        End Sub

        ''' <summary>
        ''' Builds DuoUsernameReadOnly from __BuildControl__control337, starting on "True".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDuoUsernameReadOnly() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            Me.DuoUsernameReadOnly = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DuoUsernameReadOnly"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control337(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87189, 320, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Closes the section, opens another fieldset with its legend and padded div, and adds the
        ''' prompt for SafeNetUsernameAutoPop.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control340() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                         </div>" & vbCrLf &
                "                    </fieldset>" & vbCrLf & vbCrLf &
                "                    <br />" & vbCrLf & vbCrLf &
                "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
                "                    <legend class=""title"">SafeNet Two-Factor Settings</legend>" & vbCrLf &
                "                        <div style=""padding: 10px;"">" & vbCrLf &
                "                            <strong>Auto-populate the SafeNet UserName field for the user:</strong>" & vbCrLf &
                "                            <br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87509, 510, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Yes preselected, so SafeNetUsernameAutoPop starts on "True", matching
        ''' AuthAnvilUsernameAutoPop.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control342() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' No item for the SafeNet auto-populate list, unselected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control343() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes then No to whatever collection it is given, so the caller's list decides where
        ''' these items appear.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control341(ByVal __ctrl As ListItemCollection)
            Dim firstItem As ListItem = Me.__BuildControl__control342()
            __ctrl.Add(firstItem)
            Dim secondItem As ListItem = Me.__BuildControl__control343()
            __ctrl.Add(secondItem)
        End Sub

        ''' <summary>
        ''' Builds SafeNetUsernameAutoPop from __BuildControl__control341, with the same skin, ID
        ''' and horizontal layout steps as the other lists.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSafeNetUsernameAutoPop() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            Me.SafeNetUsernameAutoPop = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SafeNetUsernameAutoPop"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control341(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88019, 323, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Prompt markup for the read-only username question of the SafeNet section, preceded by
        ''' two line breaks.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control344() As LiteralControl
            Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                            <strong>Make the SafeNet UserName field on the login screen is read only:</strong>" & vbCrLf &
                "                            <br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88342, 220, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Yes item, not preselected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control346() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' No item preselected, so a list filled with these items starts on "False".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control347() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes then No, matching the order of every other item helper, so index 0 is "True"
        ''' and index 1, the default, is "False".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control345(ByVal __ctrl As ListItemCollection)
            Dim firstItem As ListItem = Me.__BuildControl__control346()
            __ctrl.Add(firstItem)
            Dim secondItem As ListItem = Me.__BuildControl__control347()
            __ctrl.Add(secondItem)
        End Sub
    End Class
End Namespace
