' Builds the server controls for part of the system settings admin page: the folder options and
' high availability tab views, plus the literals, text boxes and radio lists that make up the
' hosts settings. Each view or list builder calls smaller builders that each return one new
' control, then adds the results in a fixed order through IParserAccessor.AddParsedSubObject, so
' call order is render order. Literal fragments open div, fieldset, span and strong tags that a
' later literal closes, so neighbouring calls must stay together. Named builders store their
' instance in the matching page field, and list builders fill an Items collection handed in by
' their owner.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlFolderOptionsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFolderOptionsPage() As Global.Telerik.Web.UI.RadPageView

        ' Assembles the folder options tab view from five children: two radio lists, each preceded
        ' by a literal, and a closing literal. The children render in the order they are added.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The page field is set before any child is attached, so FolderOptionsPage and the
        ' returned value refer to the same instance that receives the children.
        Me.FolderOptionsPage = __ctrl

        ' The page's stylesheet skin is applied before any explicit property, so values set on the
        ' lines below override whatever the skin sets.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "FolderOptionsPage"

        ' AddParsedSubObject is reached through IParserAccessor, so the children go in the same
        ' way parsed markup would, appended one after another.
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' The literal comes first so its text renders above the first radio list.
        __ctrl1 = Me.__BuildControl__control490

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl2 = Me.__BuildControlShowManageFolderPermissions

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control494

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl4 = Me.__BuildControlAllowPermissionProp

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control498

        __parser.AddParsedSubObject(__ctrl5)


        ' This call comes after every child is added, so the control it receives is already
        ' complete. The same pattern ends each builder in this file.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120529, 1483, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Returns a literal holding HTML comments that mark where the folder options tab ends and the
    ''' high availability tab begins. It renders nothing visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control499() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("
                <!-- End of Folder Options Tab -->

                <!-- Beginning of High Availability Options Tab -->
                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122012, 141, True})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Opens the padded div for the high availability tab and writes the prompt for the image and
    ''' logo check interval, ending with a required field marker placed right before the text box.
    ''' The div stays open until the literal built by __BuildControl__control505 closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control500() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("
                    <div style=""padding: 10px;"">
                        <br />
                        Please specify how often the High Availability instance of Passwordstate should check for new or updated Images and Logos:
                        <br /><br />
                        Check every (mins) <span class=""requiredField"">*</span>
                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122215, 375, True})


        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHACheckForImages control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHACheckForImages() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the check interval text box, where the value is entered in minutes.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HACheckForImages = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HACheckForImages"

        ' MaxLength 4 is rendered as the input's maxlength attribute, so the browser accepts at
        ' most four characters, for example 9999 but not 10000. Posted values are not trimmed to
        ' this length on the server.
        __ctrl.MaxLength = CType(4, Integer)

        ' A 30 pixel width fits about four digits, matching the length limit above.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122590, 91, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Writes line breaks and the bold prompt for the role that receives an alert when the high
    ''' availability instance is accessed. The combo box built next renders right after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control501() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("
                        <br /><br />
                        
                        <strong>When a user accesses the High Availability instance of Passwordstate, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />
                         ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122681, 287, True})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the first alert role choice. Its value is the string 1, which is what a selection of
    ''' this item posts back, not the display text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control503() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "All Security Administrators"

        ' The leading tilde makes the image path relative to the application root, so it resolves
        ' wherever the site is hosted.
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"

        __ctrl.Value = "1"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123152, 115, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the second alert role choice. Its value SS differs in form from the first item's
    ''' numeric 1, so code reading SelectedValue must handle both a digit and a text code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control504() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "System Settings"

        __ctrl.ImageUrl = "~/images/black-system-settings-16.png"

        __ctrl.Value = "SS"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123301, 110, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the combo box's item collection handed in by __BuildControlSendHAAccessEmail. Items
    ''' are added in this order, so the all administrators choice is listed above the system
    ''' settings choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control502(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control503

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control504

        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControlSendHAAccessEmail control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSendHAAccessEmail() As Global.Telerik.Web.UI.RadComboBox

        ' Builds the alert role combo box, sets its look, then fills its items.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.SendHAAccessEmail = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SendHAAccessEmail"

        ' The named Telerik skin is set after ApplyStyleSheetSkin, so it replaces any skin that
        ' came from the stylesheet theme.
        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ' The style goes through IAttributeAccessor, so it is written as a raw style attribute on
        ' the rendered element and does not replace the control's Style collection.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")

        ' The control's own Items collection is passed in, so the items belong to this combo box
        ' once the helper returns.
        Me.__BuildControl__control502(__ctrl.Items)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122968, 529, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the padded div opened by the literal from __BuildControl__control500, with line
    ''' breaks before it for spacing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control505() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("
                        <br /><br /><br />
                    </div>
                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123497, 90, True})


        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHighAvailabilityPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHighAvailabilityPage() As Global.Telerik.Web.UI.RadPageView

        ' Assembles the high availability tab view in this order: intro literal, interval text
        ' box, role prompt literal, role combo box, closing literal. The first literal opens a div
        ' and the last one closes it, so reordering or removing either would leave the tab's HTML
        ' unbalanced.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The field is assigned first, so HighAvailabilityPage is the same object the children are
        ' attached to.
        Me.HighAvailabilityPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HighAvailabilityPage"

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control500

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
        ' The text box is added right after the literal that ends with the required marker, so the
        ' asterisk sits just before the input.
        __ctrl2 = Me.__BuildControlHACheckForImages

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control501

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox
        ' The combo box follows the bold prompt literal, so it renders directly under that prompt.
        __ctrl4 = Me.__BuildControlSendHAAccessEmail

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        ' Adding the closing literal last keeps every child inside the div.
        __ctrl5 = Me.__BuildControl__control505

        __parser.AddParsedSubObject(__ctrl5)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122153, 1456, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Returns HTML comments marking the end of the high availability tab and the start of the
    ''' hosts tab. Nothing visible renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control506() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("
                <!-- End of High Availability Options Tab -->

                <!-- Beginning of Hosts Options Tab -->
                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123609, 140, True})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Opens the padded div and the first fieldset for new host defaults and writes the prompt for
    ''' the default virtual machine type. The fieldset stays open until the literal from
    ''' __BuildControl__control515 closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control507() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("
                    <div style=""padding: 10px;"">
                        <br />
                        Please specify settings for Hosts below as appropriate.
                        <br /><br />
                        
                        <fieldset style=""height: 100%;"">
                            <legend class=""title"">New Host Record Default Settings</legend>

                            <strong>When adding new Host records into Passwordstate, use the following as the Default Virtual Machine Type:</strong><br />
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123800, 566, True})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Each virtual machine type item from here through __BuildControl__control514 uses the same
    ''' string for Value and Text. Changing the display text of any of them therefore also changes
    ''' the value stored when that item is chosen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control509() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "Amazon"

        __ctrl.Text = "Amazon"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control510() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "Azure"

        __ctrl.Text = "Azure"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control511() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "HyperV"

        __ctrl.Text = "HyperV"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control512() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "VirtualBox"

        __ctrl.Text = "VirtualBox"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control513() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "VMware"

        __ctrl.Text = "VMware"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control514() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "Xen"

        __ctrl.Text = "Xen"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the six virtual machine type items to the collection handed in by
    ''' __BuildControlVirtualMachineType, in the order they appear as radio buttons from left to
    ''' right.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control508(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control509

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control510

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.WebControls.ListItem
        __ctrl3 = Me.__BuildControl__control511

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.ListItem
        __ctrl4 = Me.__BuildControl__control512

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.WebControls.ListItem
        __ctrl5 = Me.__BuildControl__control513

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.ListItem
        __ctrl6 = Me.__BuildControl__control514

        __ctrl.Add(__ctrl6)

    End Sub

    '''<summary>
    '''__BuildControlVirtualMachineType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlVirtualMachineType() As Global.System.Web.UI.WebControls.RadioButtonList

        ' Builds the default virtual machine type radio list. None of its items is marked Selected
        ' here, so no button is checked unless the value is set elsewhere.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.VirtualMachineType = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "VirtualMachineType"

        ' Horizontal repeat direction lays the six choices out in one row rather than one per
        ' line.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' CausesValidation False means this list does not trigger page validation when it is used.
        __ctrl.CausesValidation = False

        ' The items are added after the list's properties are set, through the list's own Items
        ' collection.
        Me.__BuildControl__control508(__ctrl.Items)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124366, 670, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the new host defaults fieldset, then opens the heartbeat polling fieldset and
    ''' explains daily online polling. It ends with an open, left floated bold span, so the managed
    ''' host day count box that follows renders inside that bold sentence.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control515() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("

                            <br />
                        </fieldset>

                        <br />
                        <fieldset style=""height: 100%;"">
                        <legend class=""title"">Host Heartbeat Polling</legend>
                        Each Host will be polled daily to check the online status, during the hours specified for the relevant Operating System. The polling hours per Operating System can be changed on the screen Administration -> Passwordstate Administration -> Host Types and Operating Systems.
                        
                        <br /><br />

                        <span style=""float: left;""><strong>If a Managed Host cannot be reached for &nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125036, 717, True})


        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlManagedHostOfflineDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlManagedHostOfflineDays() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the text box for how many days in a row a managed host may be unreachable before
        ' the chosen action applies.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.ManagedHostOfflineDays = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ManagedHostOfflineDays"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ' A maxlength of 100 is rendered to the browser, far more than a day count needs. No
        ' numeric check is applied in this builder.
        __ctrl.MaxLength = CType(100, Integer)

        ' AutoPostBack False means typing here does not submit the page; the value travels with
        ' the next submit.
        __ctrl.AutoPostBack = False


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125753, 120, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the strong and span opened by the literal from __BuildControl__control515, finishing
    ''' the sentence around the managed host day count box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control516() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Days in a row, then</strong></span>
                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125873, 62, True})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Do Nothing is the default action for unreachable managed hosts. Selected is set on the item
    ''' itself, so it is checked on first render unless a value is set later.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control518() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "0"

        __ctrl.Selected = True

        __ctrl.Text = "Do Nothing"

        Return __ctrl

    End Function

    ''' <summary>
    ''' In the managed host list, the value 1 means the host is set to unmanaged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control519() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "1"

        __ctrl.Text = "Set the Host to Unmanaged"

        Return __ctrl

    End Function

    ''' <summary>
    ''' In the managed host list, the value 2 means the host is deleted. The unmanaged host list
    ''' uses 1 for deletion, so the same posted value has a different meaning in each list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control520() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "2"

        __ctrl.Text = "Delete the Host"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the three managed host actions in the order 0, 1, 2, matching the left to right order
    ''' of the radio buttons.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control517(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control518

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control519

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.WebControls.ListItem
        __ctrl3 = Me.__BuildControl__control520

        __ctrl.Add(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControlManagedHostOfflineProcess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlManagedHostOfflineProcess() As Global.System.Web.UI.WebControls.RadioButtonList

        ' Builds the radio list for what happens to an unreachable managed host, with values 0 do
        ' nothing, 1 set unmanaged and 2 delete.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.ManagedHostOfflineProcess = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ManagedHostOfflineProcess"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __ctrl.CausesValidation = False

        ' AutoPostBack True submits the page as soon as the selection changes. Because
        ' CausesValidation is False, that submit skips page validation, so an empty required
        ' interval on another tab does not block it.
        __ctrl.AutoPostBack = True

        ' Floating left keeps the buttons on the same line as the left floated prompt span before
        ' them.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")

        ' Items are filled after the properties are set. The Do Nothing item carries Selected, so
        ' the list starts with value 0 checked.
        Me.__BuildControl__control517(__ctrl.Items)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125935, 471, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds spacing and opens a left floated bold span for the unmanaged host prompt. The day count
    ''' box built next renders inside it, and the literal from __BuildControl__control522 closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control521() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("

                        <br /><br />

                        <span style=""float: left;""><strong>If an Unmanaged Host cannot be reached for &nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126406, 152, True})


        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlUnmanagedHostOfflineDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUnmanagedHostOfflineDays() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the day count box for unreachable unmanaged hosts, configured like the managed
        ' host box: 50 pixels wide, maxlength 100 and no automatic postback.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.UnmanagedHostOfflineDays = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "UnmanagedHostOfflineDays"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = CType(100, Integer)

        __ctrl.AutoPostBack = False


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126558, 122, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the strong and span opened by the literal from __BuildControl__control521.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control522() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Days in a row, then</strong></span>
                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126680, 62, True})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Do Nothing, value 0, is preselected for unmanaged hosts, as it is for managed hosts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control524() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "0"

        __ctrl.Selected = True

        __ctrl.Text = "Do Nothing"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Here the value 1 means delete, whereas in the managed host list 1 means set unmanaged. Code
    ''' reading the two lists has to treat them separately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control525() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "1"

        __ctrl.Text = "Delete the Host"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the two unmanaged host actions in the order 0, 1. There is no set unmanaged choice in
    ''' this list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control523(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control524

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control525

        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControlUnmanagedHostOfflineProcess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUnmanagedHostOfflineProcess() As Global.System.Web.UI.WebControls.RadioButtonList

        ' Builds the unmanaged host action list. It is laid out, floated and posted back like the
        ' managed host list, but only offers values 0 and 1.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.UnmanagedHostOfflineProcess = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "UnmanagedHostOfflineProcess"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __ctrl.CausesValidation = False

        ' Changing the selection posts back at once without validation, as with
        ' ManagedHostOfflineProcess.
        __ctrl.AutoPostBack = True

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")

        Me.__BuildControl__control523(__ctrl.Items)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126742, 383, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Writes spacing and opens a bold sentence for the ping packet size. The strong tag stays open
    ''' around the text box and is closed by the literal from __BuildControl__control527, which adds
    ''' the bytes unit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control526() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("

                        <br /><br />

                        <strong>For the Heartbeat Ping Test, use a Packet Size of ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127125, 126, True})


        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlPingPacketSize control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPingPacketSize() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the ping packet size box, whose value is in bytes according to the text that
        ' follows it. It accepts free text up to 100 characters, with no numeric limit set here.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.PingPacketSize = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PingPacketSize"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = CType(100, Integer)

        __ctrl.AutoPostBack = False


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127251, 112, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the packet size sentence with its unit, adds spacing, then opens a new bold sentence
    ''' for the ping request count. That strong tag stays open through the next box, literal and
    ''' timeout box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control527() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" bytes</strong>
                        <br /><br />

                        <strong>For the Heartbeat Ping Test, send ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127363, 123, True})


        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHBPingRequests control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHBPingRequests() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the box for how many echo requests a heartbeat ping sends, with the same width,
        ' maxlength and postback settings as the other heartbeat boxes.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HBPingRequests = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HBPingRequests"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = CType(100, Integer)

        __ctrl.AutoPostBack = False


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127486, 112, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Joins the request count and the timeout inside the still open bold sentence, so one sentence
    ''' reads, for example, send 4 echo requests, with a timeout of 1000 milliseconds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control528() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" echo requests, with a timeout of ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127598, 34, True})


        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlHBPingTimeout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHBPingTimeout() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the ping timeout box, whose value is in milliseconds according to the literal
        ' that follows it.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HBPingTimeout = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HBPingTimeout"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = CType(100, Integer)

        __ctrl.AutoPostBack = False


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127632, 111, False})


        Return __ctrl

    End Function

    ''' <summary>
    ''' Closes the ping sentence with its milliseconds unit and starts a new bold sentence for the
    ''' open port test timeout. It ends with an open strong tag, so the control placed after it
    ''' renders in bold.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control529() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" milliseconds</strong>
                        <br /><br />
                        <strong>For the Heartbeat Open Port Test, use a timeout of ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127743, 145, True})


        Return __ctrl

    End Function

End Class
End Namespace
