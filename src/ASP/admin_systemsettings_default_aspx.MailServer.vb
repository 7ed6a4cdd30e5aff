' Builds, as a tree of server controls, the mail-server end of the email options tab on the system
' settings page and the start of the folder options tab. Each builder creates one control and
' stores it in the page field of the same name where one exists. It applies the stylesheet skin,
' sets its own properties and returns the control, while literal builders return fixed HTML
' fragments. The page-view builder adds fragments and controls alternately, so the fragments open
' and close the table rows and cells around each control. Each Yes/No radio list gets its items
' from a small sub that adds Yes before No.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control472() As LiteralControl
        ' Closes the cell and row left open by the preceding fragment and opens the value cell
        ' that UseMailboxtoSend fills, so the markup is only well formed when this literal sits
        ' directly between those two in the page view.
        Dim literal As New LiteralControl(vbCrLf & "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Use Mailbox to Send</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        ' Every builder here hands its result to __PageInspector_SetTraceData before returning it;
        ' in this file literals pass True as the last element and server controls pass False.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116443, 370, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control474() As ListItem
        Dim item As New ListItem()
        ' SelectedValue reads the Value strings "True" and "False", not the Yes/No captions, so
        ' code that reads the setting gets those strings.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control475() As ListItem
        Dim item As New ListItem()
        ' Marks No as the initial choice, so this option renders as off unless view state or page
        ' code selects Yes.
        item.Selected = True
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control473(ByVal __ctrl As ListItemCollection)
        ' Adding Yes first makes it index 0 and No index 1, and with the horizontal layout they
        ' render left to right in that order.
        Dim yesItem As ListItem = __BuildControl__control474()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control475()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlUseMailboxtoSend() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' The field is set before any configuration, so the page's UseMailboxtoSend field and the
        ' control tree refer to the same object.
        UseMailboxtoSend = ctrl
        ' The skin is applied before the explicit settings below, so ID, layout and items set here
        ' take precedence over skin values for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UseMailboxtoSend"
        ' Adds a raw onclick attribute to the list's rendered outer element, so clicking either
        ' option calls showHideAccountSettings in the browser; the list itself has no
        ' AutoPostBack, so this click alone sends nothing to the server.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onclick", "showHideAccountSettings();")
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Items are added through the helper after layout is set; the helper only appends, so
        ' calling it twice would duplicate Yes and No.
        __BuildControl__control473(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 116813, 365, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control476() As LiteralControl
        ' Same row pattern as the mailbox option: close the previous value cell, emit the TLS
        ' label row, and leave the value cell open for MailTLS.
        Dim literal As New LiteralControl(vbCrLf & "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Send Mail via TLS</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117178, 367, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control478() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control479() As ListItem
        Dim item As New ListItem()
        ' No is also preselected for TLS, so a fresh page shows TLS off until a stored value is
        ' loaded.
        item.Selected = True
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control477(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control478()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control479()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlMailTLS() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        MailTLS = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MailTLS"
        ' With no AutoPostBack or client handler, a change to this list reaches the server only
        ' with the next postback of the form.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control477(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117545, 319, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control480() As LiteralControl
        ' Closes the last value cell, its row and the whole settings table, so the mailbox account
        ' section that follows is outside that table.
        Dim literal As New LiteralControl(vbCrLf & "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                     </table>" & vbCrLf &
            vbCrLf &
            "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117864, 124, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control481() As LiteralControl
        ' Adds a line break before the warning icon that opens the MailboxSettings div.
        Dim literal As New LiteralControl(vbCrLf & "                         <br />" & vbCrLf &
            "                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118074, 60, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlImage9() As Image
        Dim ctrl As New Image()
        Image9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image9"
        ' The "~" path is resolved against the application root when rendered, so the icon loads
        ' regardless of this page's folder depth.
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines the icon's bottom up with the bottom of the surrounding text, so it sits
        ' level with the note that follows.
        ctrl.ImageAlign = ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118134, 99, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control482() As LiteralControl
        ' Starts with a non-breaking space so the note is separated from the icon, then opens the
        ' account table and leaves the first value cell open for UserName.
        Dim literal As New LiteralControl("&nbsp;Note: If you have the account below stored in a Password List and the account is configured for Password Resets, then the password below will also be updated once the reset occurs." & vbCrLf &
            "                         <br /><br />" & vbCrLf &
            "                        <table class=""style1"" style=""vertical-align: top;"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">" & vbCrLf &
            "                                    User Name</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118233, 615, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlUserName() As TextBox
        Dim ctrl As New TextBox()
        UserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName"
        ' MaxLength becomes a browser-side maxlength attribute; a posted value longer than 50
        ' characters still reaches the server unless other code checks it.
        ctrl.MaxLength = 50
        ' All three account boxes use the same 170-pixel width so they line up in the value
        ' column.
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118848, 85, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control483() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">" & vbCrLf &
            "                                    Password</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        ' Closes the UserName cell and opens the Password row, leaving its value cell open for the
        ' Password box.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118933, 386, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPassword() As TextBox
        Dim ctrl As New TextBox()
        Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.MaxLength = 50
        ' In Password mode the box does not write its value back into the rendered page, so after
        ' any postback it comes back empty and saving code must treat an empty value with care.
        ctrl.TextMode = TextBoxMode.Password
        ' Turns off autocompletion through the control property; the raw attribute below also puts
        ' autocomplete="off" on the rendered input element itself.
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119319, 152, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control484() As LiteralControl
        ' Unlike the two rows above, the Domain Name label is written inline in its cell, which
        ' does not change the rendered layout.
        Dim literal As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">Domain Name</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 119471, 351, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlDomainName() As TextBox
        Dim ctrl As New TextBox()
        DomainName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DomainName"
        ctrl.MaxLength = 50
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119822, 87, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control485() As LiteralControl
        ' Closes the account table only; the MailboxSettings div's own end tag comes from the div
        ' control, not from this fragment.
        Dim literal As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 119909, 130, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMailboxSettings() As HtmlGenericControl
        ' Because the div is a server control, UserName, Password and DomainName are its children,
        ' and the inline display: block style shows the whole section when the page first renders.
        Dim ctrl As New HtmlGenericControl("div")
        MailboxSettings = ctrl
        ctrl.ID = "MailboxSettings"
        ' The style is a raw attribute, so any script that hides or shows the section changes this
        ' rendered value rather than a server property.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
        Dim parser As IParserAccessor = ctrl
        ' AddParsedSubObject order is render order, and only the fragments hold the table tags, so
        ' inserting, removing or moving a control also means moving the fragments next to it.
        parser.AddParsedSubObject(__BuildControl__control481())
        parser.AddParsedSubObject(__BuildControlImage9())
        parser.AddParsedSubObject(__BuildControl__control482())
        parser.AddParsedSubObject(__BuildControlUserName())
        parser.AddParsedSubObject(__BuildControl__control483())
        parser.AddParsedSubObject(__BuildControlPassword())
        parser.AddParsedSubObject(__BuildControl__control484())
        parser.AddParsedSubObject(__BuildControlDomainName())
        parser.AddParsedSubObject(__BuildControl__control485())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117988, 2057, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control486() As LiteralControl
        ' Opens a 370-pixel, right-aligned div for the test link; it stays open until control488,
        ' which closes it and the padded div from earlier in the tab.
        Dim literal As New LiteralControl(vbCrLf & "                    <br />" & vbCrLf &
            "                    <div style=""width: 370px; text-align: right;"">" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120045, 122, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control487() As LiteralControl
        ' This literal is the link's visible text; TestButton gets it as a child rather than
        ' through its Text property.
        Dim literal As New LiteralControl("Test Email")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120277, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlTestButton() As LinkButton
        Dim ctrl As New LinkButton()
        TestButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TestButton"
        ctrl.CssClass = "stLink2"
        ' The script call runs in the browser when the link is clicked, in front of the postback
        ' script the LinkButton renders for itself.
        ctrl.OnClientClick = "TestEmailSettings('Start');"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control487())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120167, 137, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control488() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    </div>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120304, 74, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the whole email tab in document order: failed-login alert settings,
    ''' excessive-event limits, access-request routing, the export alert, server, port and SMTP
    ''' address, then the controls built above, the mailbox account section and the test link.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlEmailOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        EmailOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailOptionsPage"
        Dim parser As IParserAccessor = ctrl
        ' Each control builder here is preceded by the fragment that opens its cell, so the pairs
        ' must stay together and in this order.
        parser.AddParsedSubObject(__BuildControl__control447())
        parser.AddParsedSubObject(__BuildControlFailedLoginAttemptsAlert())
        parser.AddParsedSubObject(__BuildControl__control451())
        parser.AddParsedSubObject(__BuildControlFailedLoginThresholdCount())
        parser.AddParsedSubObject(__BuildControl__control452())
        parser.AddParsedSubObject(__BuildControlFailedLoginThresholdTime())
        parser.AddParsedSubObject(__BuildControl__control453())
        parser.AddParsedSubObject(__BuildControlExcessiveEvents())
        parser.AddParsedSubObject(__BuildControl__control454())
        parser.AddParsedSubObject(__BuildControlExcessiveMinutes())
        parser.AddParsedSubObject(__BuildControl__control455())
        parser.AddParsedSubObject(__BuildControlSendAccessRequestsToSecurityAdmins())
        parser.AddParsedSubObject(__BuildControl__control460())
        parser.AddParsedSubObject(__BuildControlSendAccessRequestsTo())
        parser.AddParsedSubObject(__BuildControl__control464())
        parser.AddParsedSubObject(__BuildControlExportPasswordsAlert())
        parser.AddParsedSubObject(__BuildControl__control469())
        parser.AddParsedSubObject(__BuildControlEmailServer())
        parser.AddParsedSubObject(__BuildControl__control470())
        parser.AddParsedSubObject(__BuildControlPortNumber())
        parser.AddParsedSubObject(__BuildControl__control471())
        parser.AddParsedSubObject(__BuildControlMB_SMTPAddress())
        parser.AddParsedSubObject(__BuildControl__control472())
        parser.AddParsedSubObject(__BuildControlUseMailboxtoSend())
        parser.AddParsedSubObject(__BuildControl__control476())
        parser.AddParsedSubObject(__BuildControlMailTLS())
        parser.AddParsedSubObject(__BuildControl__control480())
        parser.AddParsedSubObject(__BuildControlMailboxSettings())
        parser.AddParsedSubObject(__BuildControl__control486())
        ' The test link is added last, between the fragment that opens its right-aligned div and
        ' the one that closes both divs.
        parser.AddParsedSubObject(__BuildControlTestButton())
        parser.AddParsedSubObject(__BuildControl__control488())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109991, 10409, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control489() As LiteralControl
        ' The tab boundary notes are HTML comments, so they are sent to the browser as part of the
        ' page.
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Email Options Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Folder Options Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120400, 129, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control490() As LiteralControl
        ' Opens a padded div for the folder tab and writes the heading for the manual folder
        ' permissions question.
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                        Please select options for Folders in Passwordstate as appropriate." & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            vbCrLf &
            "                        <strong>Allow Permissions on Folders to be managed manually (by default, permissions on nested Password Lists are propagated upwards to upper level Folders):</strong><br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120588, 434, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control492() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control493() As ListItem
        ' Neither folder item sets Selected, so these lists render with nothing checked unless
        ' view state or page code chooses a value.
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control491(ByVal __ctrl As ListItemCollection)
        ' As in the email lists, Yes is added before No, giving indexes 0 and 1.
        Dim yesItem As ListItem = __BuildControl__control492()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control493()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlShowManageFolderPermissions() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ShowManageFolderPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowManageFolderPermissions"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' AutoPostBack makes the browser submit the form as soon as a different option is chosen,
        ' so the server sees this change before the settings are saved.
        ctrl.AutoPostBack = True
        __BuildControl__control491(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121022, 316, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control494() As LiteralControl
        ' Writes the gap and heading for the propagate-downwards question, which
        ' AllowPermissionProp answers.
        Dim literal As New LiteralControl(vbCrLf & "                        " & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                                      " & vbCrLf &
            "                        <strong>Enable the 'Propagate Permissions Downwards' feature for top level Folders:</strong><br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121338, 254, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control496() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control497() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control495(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control496()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control497()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAllowPermissionProp() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AllowPermissionProp = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowPermissionProp"
        ' This list has no AutoPostBack, so its choice reaches the server only with the next
        ' postback.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control495(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121592, 288, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control498() As LiteralControl
        ' Closes the padded div opened by control490, ending the folder options content in this
        ' sequence.
        Dim literal As New LiteralControl(vbCrLf & "                        " & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121880, 110, True})
        Return literal
    End Function

End Class
End Namespace
