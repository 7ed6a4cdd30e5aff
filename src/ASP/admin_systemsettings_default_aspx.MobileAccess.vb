' Builds the end of a settings page's Miscellaneous tab and the start of its Mobile Access tab as
' a tree of ASP.NET server controls. Each builder function creates one control, stores each input
' control in a page field so code-behind can reach it, applies the theme skin, sets fixed
' properties and returns the control. Small Sub builders fill a list control's Items collection in
' place with fixed choices. __BuildControlMiscellaneousPage calls builders in a fixed sequence and
' adds each result to a RadPageView, so call order is render order, with LiteralControl markup
' supplying headings and layout between the inputs.
Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        '''<summary>
        '''Control __BuildControlMaxDocumentSize.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMaxDocumentSize() As Global.Telerik.Web.UI.RadComboBox
            ' Builds the combo for the largest allowed document upload; it is added to the
            ' Miscellaneous view right after the heading literal from __BuildControl__control585
            ' and before the extensions heading from __BuildControl__control596.
            Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox

            ' The page field is assigned before any property is set so that code-behind works with
            ' this exact instance, the one placed in the control tree; a second instance created
            ' elsewhere would not be rendered and would not receive posted values.
            Me.MaxDocumentSize = ctrl

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ' The stylesheet skin is applied before the explicit properties, so the ID, skin name,
            ' width and style set from here on take precedence over values the page theme supplies
            ' for the same properties.
            ctrl.ID = "MaxDocumentSize"
            ' This Skin property selects the combo's own visual skin by name, which is separate
            ' from the theme skin applied just above; both affect the rendered look.
            ctrl.Skin = "Metro"
            ' A fixed 225-pixel width; the size combo is narrower than the 600-pixel extensions
            ' box built next.
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' The style attribute is written through IAttributeAccessor, the route the page parser
            ' takes for attributes that are not typed properties, giving the combo 10 pixels of
            ' top padding above it.
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
            ' The choices are added by __BuildControl__control586, which receives this combo's own
            ' Items collection and fills it in place rather than returning a new list, so it must
            ' run after the combo exists.
            Me.__BuildControl__control586(ctrl.Items)

            ' Hands the finished combo to __PageInspector_SetTraceData together with numeric
            ' values that are passed through unchanged and not read anywhere here.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 137231, 968, False})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control596.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control596() As Global.System.Web.UI.LiteralControl
            ' Static markup placed after the size combo: blank lines, two line breaks and the bold
            ' heading for the extension list. ChrW(13) and ChrW(10) are carriage return and line
            ' feed, which keep the markup's own line breaks in the HTML sent to the browser.
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Restrict uploading of documents to the following extensions only (comma s" & _
                    "eparate like docx, pdf) :</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
            ' Literal builders pass True as the last element of the trace array, while input and
            ' combo-item builders pass False, so that element separates the two kinds.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 138199, 209, True})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControlAllowedDocumentTypes.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlAllowedDocumentTypes() As Global.System.Web.UI.WebControls.TextBox
            ' Builds the free-text box for the extensions the heading above asks for, typed as a
            ' comma-separated list such as docx, pdf; it is added to the view directly after that
            ' heading literal.
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox

            ' Stored in the page field before configuration, as with every input here, so
            ' code-behind reads and writes the very box that is rendered.
            Me.AllowedDocumentTypes = ctrl

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "AllowedDocumentTypes"
            ' MaxLength renders as the input's maxlength attribute, so the browser stops typing at
            ' 200 characters; with entries like "docx, " at six characters each, 33 entries use
            ' 198 characters and a 34th does not fit.
            ctrl.MaxLength = 200
            ' The 600-pixel width leaves room to show a long extension list on one line without
            ' scrolling inside the box.
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(600, Global.System.Web.UI.WebControls.UnitType.Pixel)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 138408, 98, False})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control597.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control597() As Global.System.Web.UI.LiteralControl
            ' Markup after the extensions box: a whitespace-only line, two breaks, and the bold
            ' heading for the guided-tour choice, which notes that the tour stays reachable from
            ' the Help menu.
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Disable t" & _
                    "he popup Guided Tour for new user accounts (this is still available under the He" & _
                    "lp menu):</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
            ' Registered with the trace helper like the other literals, with True as the last
            ' element.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 138506, 246, True})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control599.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control599() As Global.System.Web.UI.WebControls.ListItem
            ' The Yes choice posts back the string "True", not a Boolean, so code reading this
            ' list compares or parses text.
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem

            ctrl.Value = "True"
            ctrl.Text = "Yes"

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control600.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control600() As Global.System.Web.UI.WebControls.ListItem
            ' The No choice posts back the string "False"; with Yes, these are the two items this
            ' list receives.
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem

            ctrl.Value = "False"
            ctrl.Text = "No"

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control598.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control598(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            ' Yes is added before No; Add order is display order, so with the horizontal layout
            ' Yes appears on the left and No on the right.
            Dim listItem As Global.System.Web.UI.WebControls.ListItem

            listItem = Me.__BuildControl__control599

            __ctrl.Add(listItem)

            listItem = Me.__BuildControl__control600

            __ctrl.Add(listItem)

        End Sub

        '''<summary>
        '''Control __BuildControlDisableGuidedTour.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlDisableGuidedTour() As Global.System.Web.UI.WebControls.RadioButtonList
            ' Builds the Yes/No radio list for the guided-tour setting, added to the view right
            ' after its heading literal.
            Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList

            Me.DisableGuidedTour = ctrl

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "DisableGuidedTour"
            ' Horizontal layout puts both radio buttons on one row instead of stacking them.
            ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' Items are added after the ID and layout; neither item is marked selected, so no
            ' option shows as chosen until a value is set on this control.
            Me.__BuildControl__control598(ctrl.Items)

            ' Registered with the trace helper after its items exist, so the control passed along
            ' is complete.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 138752, 274, False})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control601.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control601() As Global.System.Web.UI.LiteralControl
            ' Markup with two breaks, whitespace and the bold heading for the permalink email
            ' setting, which asks which user roles may see the list of stored email addresses.
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       " & _
                    "             <strong>On the Permalink screens, allow the following types of user roles to" & _
                    " see the list of email address stored in Passwordstate:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139026, 271, True})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control603.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control603() As Global.System.Web.UI.WebControls.ListItem
            ' "All Users" is stored as "False": the setting behind this list hides emails, so the
            ' wider audience is the case where hiding is off.
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem

            ctrl.Value = "False"
            ctrl.Text = "All Users"

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control604.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control604() As Global.System.Web.UI.WebControls.ListItem
            ' "Just Security Administrators" is stored as "True", meaning hiding is on for
            ' everyone outside that role; the label describes who can see, while the value
            ' describes whether emails are hidden.
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem

            ctrl.Value = "True"
            ctrl.Text = "Just Security Administrators"

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control602.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control602(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            ' Adds All Users before Just Security Administrators, so the False option is shown
            ' first, the reverse of the Yes/No lists where True comes first.
            Dim listItem As Global.System.Web.UI.WebControls.ListItem

            listItem = Me.__BuildControl__control603

            __ctrl.Add(listItem)

            listItem = Me.__BuildControl__control604

            __ctrl.Add(listItem)

        End Sub

        '''<summary>
        '''Control __BuildControlHideEmailsInPermalinks.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHideEmailsInPermalinks() As Global.System.Web.UI.WebControls.RadioButtonList
            ' Builds the radio list for permalink email visibility, placed directly after the
            ' heading from __BuildControl__control601.
            Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList

            Me.HideEmailsInPermalinks = ctrl

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "HideEmailsInPermalinks"
            ' Horizontal, like the other radio lists built here, so both role choices share one
            ' row.
            ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' Fills the list in place through __BuildControl__control602; the two items must go
            ' into this control's own Items for their values to post back with it.
            Me.__BuildControl__control602(ctrl.Items)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139297, 311, False})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control605.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control605() As Global.System.Web.UI.LiteralControl
            ' Emits a closing div tag with surrounding whitespace; it is the last child added to
            ' the Miscellaneous view, so any input added after it would render outside that div.
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139608, 45, True})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControlMiscellaneousPage.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView
            ' Assembles the Miscellaneous tab view by calling one builder per child and attaching
            ' each result in sequence; the view itself is returned to its caller, which places it
            ' in the page's tab set.
            Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView

            ' Assigned before configuration so the page field refers to the view that actually
            ' holds all the children added below.
            Me.MiscellaneousPage = ctrl

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ' The ID is set before children are added, so the view's naming container ID is fixed
            ' before any child is attached.
            ctrl.ID = "MiscellaneousPage"

            ' Children go in through IParserAccessor.AddParsedSubObject, the same entry point the
            ' page parser uses, so each literal and input is appended to the view's Controls
            ' collection in call order.
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
            ' The sequence alternates heading markup with one input, for example c585 (heading),
            ' then c586 (size combo), then c596 (extensions heading); moving a single call would
            ' leave a heading beside the wrong input.
            Dim c534 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control534
            __parser.AddParsedSubObject(c534)

            ' Variable names such as c45 or c469 are only local handles; each is used once, right
            ' after it is built, to attach the control.
            Dim c45 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlLocaleComboBox
            __parser.AddParsedSubObject(c45)

            Dim c535 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control535
            __parser.AddParsedSubObject(c535)

            Dim c469 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlInactivityTimeout
            __parser.AddParsedSubObject(c469)

            Dim c536 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control536
            __parser.AddParsedSubObject(c536)

            Dim c186 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSiteURL
            __parser.AddParsedSubObject(c186)

            Dim c537 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control537
            __parser.AddParsedSubObject(c537)

            Dim c538 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlForceSSL
            __parser.AddParsedSubObject(c538)

            Dim c541 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control541
            __parser.AddParsedSubObject(c541)

            Dim c543 As Global.System.Web.UI.WebControls.CheckBoxList = Me.__BuildControlShowRecentActivityGridTo
            __parser.AddParsedSubObject(c543)

            Dim c548 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control548
            __parser.AddParsedSubObject(c548)

            Dim c487 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlNodeAnimationCount
            __parser.AddParsedSubObject(c487)

            Dim c549 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control549
            __parser.AddParsedSubObject(c549)

            Dim c554 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPasswordGenComplianceRetries
            __parser.AddParsedSubObject(c554)

            Dim c550 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control550
            __parser.AddParsedSubObject(c550)

            Dim c566 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlMaxReportSize
            __parser.AddParsedSubObject(c566)

            Dim c564 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control564
            __parser.AddParsedSubObject(c564)

            ' An image is placed between two literals here rather than beside an input, so the
            ' literal order around it decides where it appears relative to the headings.
            Dim c381 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage1
            __parser.AddParsedSubObject(c381)

            Dim c565 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control565
            __parser.AddParsedSubObject(c565)

            Dim c567 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlUseRegExMatchingBadPasswords
            __parser.AddParsedSubObject(c567)

            Dim c569 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control569
            __parser.AddParsedSubObject(c569)

            Dim c570 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSortNavTree
            __parser.AddParsedSubObject(c570)

            Dim c573 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control573
            __parser.AddParsedSubObject(c573)

            Dim c571 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAllowAuditPurging
            __parser.AddParsedSubObject(c571)

            Dim c577 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control577
            __parser.AddParsedSubObject(c577)

            Dim c457 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowIconForURLFields
            __parser.AddParsedSubObject(c457)

            Dim c581 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control581
            __parser.AddParsedSubObject(c581)

            Dim c583 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAllowDocuments
            __parser.AddParsedSubObject(c583)

            Dim c585 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control585
            __parser.AddParsedSubObject(c585)

            ' From here on, each input and literal comes from a builder defined earlier in this
            ' class: size combo, extensions heading, extensions box, tour heading, tour list,
            ' permalink heading and permalink list.
            Dim c586 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlMaxDocumentSize
            __parser.AddParsedSubObject(c586)

            Dim c596 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control596
            __parser.AddParsedSubObject(c596)

            Dim c584 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAllowedDocumentTypes
            __parser.AddParsedSubObject(c584)

            Dim c597 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control597
            __parser.AddParsedSubObject(c597)

            Dim c598 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlDisableGuidedTour
            __parser.AddParsedSubObject(c598)

            Dim c601 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control601
            __parser.AddParsedSubObject(c601)

            Dim c602 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlHideEmailsInPermalinks
            __parser.AddParsedSubObject(c602)

            ' The closing literal is attached last so every earlier child stays inside the div it
            ' closes; new children belong before these two lines.
            Dim c605 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control605
            __parser.AddParsedSubObject(c605)
            ' The trace call runs after all children are attached, so the view handed to it
            ' already holds its full subtree.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 129290, 10385, False})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control606.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control606() As Global.System.Web.UI.LiteralControl
            ' Markup placed between the two tab views: HTML comments marking the end of the
            ' Miscellaneous tab and the start of the Mobile Access tab; the browser receives them
            ' but shows nothing for them.
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Miscellaneous Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Mobile Access Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139675, 152, True})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control607.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control607() As Global.System.Web.UI.LiteralControl
            ' Opening markup of the Mobile Access tab: a div with 10 pixels of padding, an
            ' introductory sentence, and the heading for enabling mobile clients with a note that
            ' permissions are then set per Password List. The div opened here is not closed in
            ' this literal, so a later child of the tab has to emit the matching closing tag.
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    Please specify appropriate set" & _
                    "tings for Mobile Access to Passwordstate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Allow Mobile clients to access Password" & _
                    "state:</strong>&nbsp;(Permissions needs to be set at the Password List level if t" & _
                    "his option is enabled)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
            ' Registered with the trace helper as a literal, with True as the last element.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139885, 446, True})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control609.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control609() As Global.System.Web.UI.WebControls.ListItem
            ' Yes for the mobile-access switch posts the string "True".
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem

            ctrl.Value = "True"
            ctrl.Text = "Yes"

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control610.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control610() As Global.System.Web.UI.WebControls.ListItem
            ' No posts the string "False", matching the other Yes/No lists built here.
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem

            ctrl.Value = "False"
            ctrl.Text = "No"

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control608.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control608(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            ' Yes is added before No, giving the same left-to-right order as the guided-tour list.
            Dim listItem As Global.System.Web.UI.WebControls.ListItem

            listItem = Me.__BuildControl__control609

            __ctrl.Add(listItem)

            listItem = Me.__BuildControl__control610

            __ctrl.Add(listItem)

        End Sub

        '''<summary>
        '''Control __BuildControlMobileAccessEnabled.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMobileAccessEnabled() As Global.System.Web.UI.WebControls.RadioButtonList
            ' Builds the radio list that switches mobile access on or off; it is the only input
            ' here given a client-side click handler.
            Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList

            ' Stored in the page field first, so code-behind and the onclick wiring refer to the
            ' same rendered list.
            Me.MobileAccessEnabled = ctrl

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ' The ID is set before the onclick attribute, so the rendered element carries both;
            ' client script looking up this list relies on the ID derived from it.
            ctrl.ID = "MobileAccessEnabled"
            ' Horizontal layout keeps Yes and No on one row.
            ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' The onclick attribute is rendered on the list's outer element, so a click on either
            ' radio button bubbles up to it and runs mobileAccessClicked() in the browser; that
            ' function has to be defined in the page's script or each click raises a script error.
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "mobileAccessClicked();")
            ' Items are added after the attribute; the attribute is stored on the list, so adding
            ' items later leaves it unchanged.
            Me.__BuildControl__control608(ctrl.Items)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140331, 309, False})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control611.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control611() As Global.System.Web.UI.LiteralControl
            ' Markup with breaks and the bold heading for the default mobile permission applied to
            ' new Password List permissions, noting where permissions can be changed in bulk.
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>When adding new permissions to" & _
                    " Password Lists, enabled Mobile Access by default:</strong>&nbsp;(Permissions ca" & _
                    "n also be changed in bulk on the page Administration -> Passwordstate Administra" & _
                    "tion -> Password Lists)<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140640, 313, True})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control613.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control613() As Global.System.Web.UI.WebControls.ListItem
            ' Yes for the default-permission list posts "True".
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem

            ctrl.Value = "True"
            ctrl.Text = "Yes"

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control614.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control614() As Global.System.Web.UI.WebControls.ListItem
            ' No posts "False".
            Dim ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem

            ctrl.Value = "False"
            ctrl.Text = "No"

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control612.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control612(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            ' Adds Yes then No, the same order and values as the other Yes/No lists built here.
            Dim listItem As Global.System.Web.UI.WebControls.ListItem

            listItem = Me.__BuildControl__control613

            __ctrl.Add(listItem)

            listItem = Me.__BuildControl__control614

            __ctrl.Add(listItem)

        End Sub

        '''<summary>
        '''Control __BuildControlMobileAccessPermissionsDefault.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlMobileAccessPermissionsDefault() As Global.System.Web.UI.WebControls.RadioButtonList
            ' Builds the radio list choosing whether new Password List permissions start with
            ' mobile access enabled.
            Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList

            Me.MobileAccessPermissionsDefault = ctrl

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.ID = "MobileAccessPermissionsDefault"
            ' Horizontal layout, like the other radio lists here.
            ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' Filled in place by __BuildControl__control612 with its Yes and No items.
            Me.__BuildControl__control612(ctrl.Items)

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140953, 287, False})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control615.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control615() As Global.System.Web.UI.LiteralControl
            ' Markup with breaks and the bold heading for the mobile client's authentication
            ' method; the combo of methods follows it.
            Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Use the following authentication method" & _
                    " for the Mobile Client:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141240, 167, True})

            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control617.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control617() As Global.Telerik.Web.UI.RadComboBoxItem
            ' Combo items built below each call ApplyStyleSheetSkin on the item itself and then
            ' set Text and Value; Text is what the administrator sees, Value is the string that
            ' posts back.
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "Mobile Pin Number"
            ' The value is the string "0", not a number; code comparing the selection compares
            ' text.
            ctrl.Value = "0"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141634, 62, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control618.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control618() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ' Active Directory Authentication carries "1".
            ctrl.Text = "Active Directory Authentication"
            ctrl.Value = "1"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141726, 76, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control619.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control619() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "Forms Account Authentication"
            ' Forms Account Authentication carries "19", while the items built just before and
            ' after it carry "1" and "2", so value and position do not run together; anything
            ' selecting this item must match the exact string "19".
            ctrl.Value = "19"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141832, 74, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control620.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control620() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "Email Temporary Pin Code"
            ' Email Temporary Pin Code carries "2".
            ctrl.Value = "2"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141936, 69, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control621.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control621() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "AuthAnvil Authentication"
            ' A third-party method that carries "3".
            ctrl.Value = "3"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142035, 69, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control622.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control622() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "Google Authenticator"
            ' A third-party authenticator that carries "4".
            ctrl.Value = "4"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142134, 65, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control623.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control623() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "Duo Push Authentication"
            ' A push-based method that carries "5".
            ctrl.Value = "5"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142229, 68, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control624.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control624() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "SafeNet Authentication"
            ' A third-party method that carries "6".
            ctrl.Value = "6"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142327, 67, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control625.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control625() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "One-Time Password"
            ' One-Time Password carries "7".
            ctrl.Value = "7"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142424, 62, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control626.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control626() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "RADIUS Authentication"
            ' RADIUS Authentication carries "8".
            ctrl.Value = "8"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142516, 66, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control627.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control627() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "SecurID Authentication"
            ' A third-party token method that carries "9".
            ctrl.Value = "9"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142612, 67, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control628.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control628() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "AD and Mobile Pin Number"
            ' Combined methods follow the single ones: this item pairs Active Directory with the
            ' Mobile Pin Number and carries "10".
            ctrl.Value = "10"

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142709, 70, False})
            Return ctrl
        End Function

        '''<summary>
        '''Control __BuildControl__control629.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control629() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

            'Apply styles from stylesheet theme
            ctrl.ApplyStyleSheetSkin(Me)

            ctrl.Text = "AD and Email Temporary Pin Code"
            ' Pairs Active Directory with the emailed temporary pin and carries "11"; a new method
            ' needs an unused value string, and "19" is already in use as well as "0" through
            ' "11".
            ctrl.Value = "11"

            ' Each combo item is registered with the trace helper, with False as the last element,
            ' matching the input builders.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142809, 77, False})
            Return ctrl
        End Function

    End Class
End Namespace
