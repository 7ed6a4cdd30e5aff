' Builds the tail of the system-settings page's Hosts tab and the start of its Miscellaneous tab
' as server controls. Each builder creates one control, stores input controls in the page field of
' the same name, applies the page's stylesheet skin before setting its own properties, passes the
' control to __PageInspector_SetTraceData, and returns it. __BuildControlHostsPage assembles the
' Hosts tab by calling builders in a fixed order and appending each result to a RadPageView, so
' call order is render order. Radio and checkbox lists get their items from collection-filling
' subs, while the size combo-box items are only returned to their caller.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHBOpenPortTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' The page field is set before the control is configured, so code-behind reaches this
        ' control through Me.HBOpenPortTimeout. Each run of the builder replaces the field with a
        ' new instance.
        Me.HBOpenPortTimeout = __ctrl
        ' The skin is applied first, so the Width, MaxLength and AutoPostBack set below override
        ' any skin values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HBOpenPortTimeout"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        ' With AutoPostBack False, editing the box does not submit the page; the value reaches the
        ' server only with the next full form post.
        __ctrl.AutoPostBack = False
        ' The object array is passed through unchanged. In this file its last element is False for
        ' the input controls and True for the plain-text literal blocks.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127888, 115, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control530() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' ChrW(13) & ChrW(10) is a CR LF line break inside the emitted HTML. The text ends with a
        ' non-breaking space, so the OpenTimeout box added right after it sits on the same line as
        ' its prompt. The fieldset opened here stays open until __BuildControl__control532 closes
        ' it, so edits to one literal must be matched in the other.
        __ctrl = New Global.System.Web.UI.LiteralControl(" milliseconds</strong> (port test is only executed if ping test fails)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <legend class=""title"">Host Connectivity Timeout Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        Specify timeout settings for the execution Discovery, Reset and Password Validation Sc" & _
            "ripts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Specify the timeout period for establishing a connection to the remote Hos" & _
            "t:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128003, 577, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOpenTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.OpenTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OpenTimeout"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128580, 89, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control531() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(" milliseconds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />   <br />    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Specify the the maximum time that any operation can run:</" & _
            "strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128669, 165, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOperationTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.OperationTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OperationTimeout"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128834, 94, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control532() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(" milliseconds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128928, 220, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        ' The tab is stored in HostsPage before its children are built, so the field is set even
        ' while the child builders run.
        Me.HostsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostsPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control507
        ' All children go through the IParserAccessor view of the RadPageView. AddParsedSubObject
        ' appends in call order, so the sequence below is the rendered HTML order. Because the
        ' literals carry unbalanced tags (for example, a fieldset opened in one literal and closed
        ' two literals later), moving or dropping a single call breaks the page's markup nesting.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' First child is the literal opening the tab's markup, followed by the VirtualMachineType
        ' radio list.
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl2 = Me.__BuildControlVirtualMachineType
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control515
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControlManagedHostOfflineDays
        ' ManagedHostOfflineDays and then the ManagedHostOfflineProcess list. The unmanaged-host
        ' pair below repeats the same text-box-then-radio-list pattern.
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control516
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl6 = Me.__BuildControlManagedHostOfflineProcess
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control521
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
        __ctrl8 = Me.__BuildControlUnmanagedHostOfflineDays
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control522
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl10 = Me.__BuildControlUnmanagedHostOfflineProcess
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control526
        ' __BuildControl__control526 through __BuildControl__control532 alternate with the five
        ' timing and size boxes: packet size, ping requests, ping timeout, open-port timeout, open
        ' timeout and operation timeout.
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox
        __ctrl12 = Me.__BuildControlPingPacketSize
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control527
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Global.System.Web.UI.WebControls.TextBox
        __ctrl14 = Me.__BuildControlHBPingRequests
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control528
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox
        __ctrl16 = Me.__BuildControlHBPingTimeout
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control529
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As Global.System.Web.UI.WebControls.TextBox
        __ctrl18 = Me.__BuildControlHBOpenPortTimeout
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control530
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As Global.System.Web.UI.WebControls.TextBox
        __ctrl20 = Me.__BuildControlOpenTimeout
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control531
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As Global.System.Web.UI.WebControls.TextBox
        __ctrl22 = Me.__BuildControlOperationTimeout
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As Global.System.Web.UI.LiteralControl
        ' The last literal closes the fieldset and the div, so nothing appended after it would
        ' land inside the connectivity section.
        __ctrl23 = Me.__BuildControl__control532
        __parser.AddParsedSubObject(__ctrl23)
        ' The trace data is recorded only after all 23 children are added, so the registered
        ' control is already fully populated.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123749, 5421, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control533() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Hosts Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Miscellaneous Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129170, 120, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control534() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td class=""tdStyle"">Default Locale (Date Format)<span class=""requ" & _
            "iredField"">*</span></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td class=""tdStyle"">:&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td class=""tdStyle"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129349, 454, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.LocaleComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LocaleComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxHeight caps the drop-down at 300 px, so longer item lists scroll inside it instead of
        ' growing the page.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Sort = Global.Telerik.Web.UI.RadComboBoxSort.Ascending
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129803, 140, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control535() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the locale cell and row, then opens the "Inactivity Time Out (mins)" row with the
        ' same label, colon and open input cell layout.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td class=""tdStyle"">Inactivity Time Out (mins)<span class=""requiredFie" & _
            "ld"">*</span></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td class=""tdStyle"">:&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td class=""tdStyle"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129943, 359, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlInactivityTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.InactivityTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "InactivityTimeout"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' "0" is only the initial text. A posted value or code-behind that sets Text replaces it,
        ' and nothing here restricts the box to digits.
        __ctrl.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130302, 96, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control536() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the locale/timeout table and prints the Base URL prompt followed by a line break,
        ' so SiteURL renders below its prompt rather than beside it.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Specify the Base URL for your site, which i" & _
            "s used within the body of emails, permalinks, etc:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130398, 308, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSiteURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SiteURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SiteURL"
        __ctrl.MaxLength = 200
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130706, 85, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control537() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Prompt for the HTTPS enforcement choice, ending in a line break so the ForceSSL radio
        ' buttons appear on the next line.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Force the use of an SSL" & _
            " Certificate (HTTPS) - the Web Tier will redirect to HTTPS, and the API will retur" & _
            "n a 403 Forbidden message if HTTPS is not used:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130791, 257, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control539() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control540() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control538(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control539
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control540
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlForceSSL() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.ForceSSL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ForceSSL"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items are added after the ID and skin are set, filling the list's own Items collection
        ' in place.
        Me.__BuildControl__control538(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131048, 265, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control541() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Prompt for which permission levels see auditing data in the Recent Activity grid. It
        ' ends in a non-breaking space so the checkbox list follows on the same line.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Show Auditing data in the Recen" & _
            "t Activity Grid to users with the following permissions:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131313, 186, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control543() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "List Administrator"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control544() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Modify"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control545() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "View"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control546() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Guest"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control547() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Security Administrator"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control542(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control543
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control544
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.WebControls.ListItem
        __ctrl3 = Me.__BuildControl__control545
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.WebControls.ListItem
        __ctrl4 = Me.__BuildControl__control546
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.WebControls.ListItem
        __ctrl5 = Me.__BuildControl__control547
        __ctrl.Add(__ctrl5)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowRecentActivityGridTo() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList
        __ctrl = New Global.System.Web.UI.WebControls.CheckBoxList
        Me.ShowRecentActivityGridTo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowRecentActivityGridTo"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control542(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131499, 528, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control548() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Prompt for the navigation-tree threshold. It compares the node count with "greater than"
        ' the entered value, then breaks the line before the NodeAnimationCount box.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>When expanding/collapsing n" & _
            "odes in the Passwords Navigation Tree, show a loading animation icon when the coun" & _
            "t of nodes in the tree is greater than :</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 132027, 254, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNodeAnimationCount() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.NodeAnimationCount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NodeAnimationCount"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 132281, 97, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control549() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Prompt for the compliance retry count. It also states that the last generated password
        ' is used once the retry count is reached.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>When gen" & _
            "erating a password based on a Password Generator Policy, perform the following nu" & _
            "mber of retries to ensure the password meets the strength of the selected Passwor" & _
            "d Strength Policy:</strong>&nbsp;(the last password generated will be used if the" & _
            " retry count below is reached)<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 132378, 420, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGenComplianceRetries() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PasswordGenComplianceRetries = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordGenComplianceRetries"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = "50"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 132798, 108, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control550() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Prompt for the size limit on scheduled HTML email reports, followed by a line break
        ' before the size picker.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Limit the siz" & _
            "e of scheduled HTML email reports to (large HTML reports can cause performance is" & _
            "sues when viewing, and CSV attached reports are recommended instead):</strong><br" & _
            " />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 132906, 311, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control552() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "256 KB"
        __ctrl.Value = "256"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133389, 53, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control553() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "512 KB"
        ' 512 KB, the second step of 256 KB.
        __ctrl.Value = "512"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133472, 53, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control554() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "768 KB"
        ' 768 KB, the last of the 256 KB steps.
        __ctrl.Value = "768"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133555, 53, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control555() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "1.0 MB"
        ' The Value "1024" for "1.0 MB" shows that the Values count kilobytes at 1024 per
        ' megabyte.
        __ctrl.Value = "1024"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133638, 54, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control556() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "1.5 MB"
        ' 1.5 MB becomes 1.5 × 1024 = 1536. From 1024 upward the steps widen from 256 to 512.
        __ctrl.Value = "1536"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133722, 54, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control557() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "2.0 MB"
        __ctrl.Value = "2048"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133806, 54, False})
        Return __ctrl
    End Function

End Class
End Namespace
