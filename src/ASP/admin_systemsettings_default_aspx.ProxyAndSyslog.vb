' Builds part of the control tree for an administrative system settings page: the end of a
' password reset options tab, the whole proxy and syslog servers tab, and the start of a usage
' tracking tab. Each builder creates one control or HTML fragment. Server controls are stored in
' the class field of the same name, and the page's stylesheet skin is applied before their
' properties are set. The two RadPageView builders call the other builders in markup order and add
' each result through IParserAccessor, so a fragment that opens HTML tags and the fragment that
' closes them must stay paired around the controls between them. List builders fill a
' ListItemCollection from per-item functions, and the order of those calls fixes each item's
' index.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Fills the APREnabled check box list with two items, each from its own builder; adding them
    ''' in this order decides which item is index 0 and which is index 1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control991(ByVal items As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control992()
        items.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control993()
        items.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the APREnabled check box list, lays its boxes out in one row, and makes any change
    ''' post back at once instead of waiting for a submit button.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAPREnabled() As CheckBoxList
        Dim ctrl As New CheckBoxList()
        ' The field is assigned before any configuration, so the field and the returned object are
        ' the same instance that the rest of the class reads.
        APREnabled = ctrl
        ' The stylesheet skin is applied before any property is set, so the values set below
        ' override the skin's values rather than the other way round.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Posted values and view state are matched to the control through this ID, so renaming it
        ' would stop earlier selections from being restored on postback.
        ctrl.ID = "APREnabled"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControl__control991(ctrl.Items)
        ' Hands the finished control to __PageInspector_SetTraceData with fixed numeric arguments
        ' before returning it; each control and literal builder in this file does the same for its
        ' own object.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 200508, 355, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns static markup that breaks the line and writes a bold heading for the folder path
    ''' typed into the text box built next.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control994() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                                <br />" & vbCrLf &
            "                                    " & vbCrLf &
            "                                 <strong>Path to where you have installed the Oracle Data Access Components (ODAC):</strong>" & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 200863, 282, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the single-line text box for that folder path, limited to 255 characters and 300
    ''' pixels wide.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlODPNETFolder() As TextBox
        Dim ctrl As New TextBox()
        ODPNETFolder = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ODPNETFolder"
        ' MaxLength only renders a maxlength attribute for the browser; the control does not cut
        ' longer text that arrives in a post.
        ctrl.MaxLength = 255
        ctrl.Width = New Unit(300.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 201145, 90, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes a div, a fieldset and then one more div, which ends this tab's markup; it must stay
    ''' the last child added to PasswordResetPage so these closing tags come after every control.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control995() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                 <br />                               " & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                          " & vbCrLf &
            "                            <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 201235, 255, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the password reset options tab as a Telerik page view and fills it with its children
    ''' in markup order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordResetPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        PasswordResetPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "PasswordResetPage"
        Dim introLiteral As LiteralControl = __BuildControl__control981()
        ' Children are added through IParserAccessor.AddParsedSubObject, the same entry point the
        ' markup parser uses, so the page view receives them exactly as if they had been parsed
        ' from markup.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        ' Each builder is called inline, so controls are created and rendered in this order;
        ' swapping two lines would move a control to the other side of the HTML fragment next to
        ' it.
        parser.AddParsedSubObject(__BuildControlValidateADPasswordsInSync())
        parser.AddParsedSubObject(__BuildControl__control985())
        parser.AddParsedSubObject(__BuildControlAllowADActions())
        parser.AddParsedSubObject(__BuildControl__control989())
        parser.AddParsedSubObject(__BuildControlDelayPasswordResetTasks())
        parser.AddParsedSubObject(__BuildControl__control990())
        parser.AddParsedSubObject(__BuildControlAPREnabled())
        parser.AddParsedSubObject(__BuildControl__control994())
        parser.AddParsedSubObject(__BuildControlODPNETFolder())
        parser.AddParsedSubObject(__BuildControl__control995())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 197618, 3894, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Returns whitespace and two HTML comments that mark the boundary between the password reset
    ''' and proxy tabs; because they are plain literal text, they are sent to the browser.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control996() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                <!-- End of Password Reset Options Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Proxy & Syslog Servers Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 201512, 146, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens the proxy tab's content with an outer padded div, a fieldset titled for proxy details,
    ''' an inner div and the explanatory text. control1002 closes the inner div and fieldset, and
    ''' control1004 closes the outer div.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control997() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        <br />" & vbCrLf &
            vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Proxy Server Details</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                                  If your organisation uses a proxy server to access the Internet, please specify the details below (used for checking for new builds of Passwordstate):" & vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 201715, 557, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the small red information icon shown before the note about synchronized passwords;
    ''' AbsBottom aligns the icon with the bottom of the text line.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage17() As Image
        Dim ctrl As New Image()
        Image17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image17"
        ' The leading ~/ is resolved against the application root when the page renders, so the
        ' icon is found whatever folder the page sits in.
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 202272, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns the note text and opens a three-column table row: a 120-pixel label cell, a 15-pixel
    ''' spacer cell and an open field cell. The proxy server box goes into that open cell, and
    ''' control999 closes it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control998() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Note: If you have the account below stored in a Password List which also allows synchronizing of passwords into Active Directory or local Windows Servers, then the password below will also be updated when a synchronization occurs." & vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                            Proxy Server :" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 202372, 910, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the proxy server box, at most 100 characters and 170 pixels wide; the hint that
    ''' follows asks for host and port together as ServerName:PortNumber in this one field.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlProxyServer() As TextBox
        Dim ctrl As New TextBox()
        ProxyServer = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProxyServer"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 203282, 89, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the proxy server cell and row after the format hint, then opens the User Name row
    ''' with the same three-column layout, so the user name box lands in its field cell.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control999() As LiteralControl
        Dim literal As New LiteralControl(" Format is ""ServerName:PortNumber""" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                    </tr>" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                            User Name :" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 203371, 657, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the optional proxy user name box, with the same size as the other proxy fields.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlProxyUserName() As TextBox
        Dim ctrl As New TextBox()
        ProxyUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProxyUserName"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 204028, 91, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the user name row after the hint that credentials are optional, then opens the
    ''' Password row for the box built next.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1000() As LiteralControl
        Dim literal As New LiteralControl(" Only specify UserName & Password if you need to authenticate" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                    </tr>" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                            Password :" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 204119, 683, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the proxy password box, which is masked in the browser and has form autofill turned
    ''' off.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlProxyPassword() As TextBox
        Dim ctrl As New TextBox()
        ProxyPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProxyPassword"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        ' In Password mode the Text value is not written back into the rendered input, so after
        ' any postback the box appears empty even when Text holds a value.
        ctrl.TextMode = TextBoxMode.Password
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ' Writes autocomplete="off" straight into the rendered input tag through
        ' IAttributeAccessor, in addition to the AutoCompleteType setting above.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 204802, 158, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns only a line break and indentation, which separate the password box from the
    ''' visibility button in the same cell.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1001() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 204960, 46, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the image button next to the password box; its tooltip says it toggles password
    ''' visibility.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlVisibilityButton() As ImageButton
        Dim ctrl As New ImageButton()
        VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "Click to toggle password visibility"
        ' TabIndex is a Short, so the CShort conversion is needed under Option Strict On.
        ctrl.TabIndex = CShort(101)
        ' With CausesValidation set to False, a click posts back without running the page's
        ' validators, so the button works even while other fields are invalid.
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 205006, 196, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Ends the password cell, the table and the proxy fieldset. Adds a fixed fieldset that
    ''' explains how client addresses are read from X-Forwarded-For, then opens the syslog fieldset
    ''' and its table, leaving the Syslog Server row's field cell open.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1002() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                    </tr>" & vbCrLf &
            "                                    </table>" & vbCrLf &
            "                            </div>" & vbCrLf &
            "                       </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">X-Forwarded-For Support</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                                 When Passwordstate adds auditing data to the database, it records the IP Address of the client who initiated an action which triggered the audit event." & vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                                 As Passwordstate supports the ""X-Forwarded-For (XFF) HTTP header field"" for identifying the originating IP address of a client, if you use any form of Load Balancing or Proxy Server caching, you may need to make configuration changes to your device/appliance to ensure the correct IP Address of the client is reported, instead of the load balancer or proxy server." & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Syslog Server Details</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                        If you would like to send all Audit log details to a Syslog server, please specify a Host Name and Port number below:<br />" & vbCrLf &
            "                        (Note: Specifying a syslog server for the first time will send all audit records to your syslog server)<br /><br />" & vbCrLf &
            "                        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                Syslog Server :" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 205202, 2132, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the syslog host box, which fills the open field cell of the Syslog Server row.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSyslogServer() As TextBox
        Dim ctrl As New TextBox()
        SyslogServer = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyslogServer"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 207334, 90, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the host row and opens the Port Number (UDP) row with the same 120/15 pixel column
    ''' layout.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1003() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                Port Number (UDP):" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 207424, 510, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the syslog port box, prefilled with 514, the standard syslog UDP port.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSyslogServerPort() As TextBox
        Dim ctrl As New TextBox()
        SyslogServerPort = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyslogServerPort"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        ' This default is set each time the tree is built; on a postback the submitted text is
        ' loaded afterwards and replaces it.
        ctrl.Text = "514"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 207934, 97, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the port row, the syslog table, its inner div and fieldset, and finally the outer div
    ''' opened by control997, which ends the tab's markup.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1004() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                             </fieldset>" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 208031, 224, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the proxy and syslog servers tab in markup order: intro text, note icon and text, the
    ''' three proxy fields with the visibility button, the XFF and syslog text, and then the two
    ''' syslog fields.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlProxyServerPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        ProxyServerPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "ProxyServerPage"
        Dim introLiteral As LiteralControl = __BuildControl__control997()
        ' Each literal that opens a table cell must be followed by the control for that cell and
        ' then by the literal that closes it. For example, control998 opens the cell, ProxyServer
        ' fills it and control999 closes it.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        parser.AddParsedSubObject(__BuildControlImage17())
        parser.AddParsedSubObject(__BuildControl__control998())
        parser.AddParsedSubObject(__BuildControlProxyServer())
        parser.AddParsedSubObject(__BuildControl__control999())
        parser.AddParsedSubObject(__BuildControlProxyUserName())
        parser.AddParsedSubObject(__BuildControl__control1000())
        parser.AddParsedSubObject(__BuildControlProxyPassword())
        parser.AddParsedSubObject(__BuildControl__control1001())
        parser.AddParsedSubObject(__BuildControlVisibilityButton())
        parser.AddParsedSubObject(__BuildControl__control1002())
        parser.AddParsedSubObject(__BuildControlSyslogServer())
        parser.AddParsedSubObject(__BuildControl__control1003())
        parser.AddParsedSubObject(__BuildControlSyslogServerPort())
        parser.AddParsedSubObject(__BuildControl__control1004())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 201658, 6619, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Returns HTML comments that mark the end of the proxy tab and the start of the usage tracking
    ''' tab; they appear in the page source sent to the browser.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1005() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                <!-- End of Proxy Server Tab -->" & vbCrLf &
            "                " & vbCrLf &
            "                <!-- Beginning of Usage Tracking Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 208277, 144, True})
        Return literal
    End Function

    ''' <summary>
    ''' Returns only a newline and indentation.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1006() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 208480, 22, True})
        Return literal
    End Function

    ''' <summary>
    ''' Returns the usage tracking explanation and the bold prompt for the script text, ending just
    ''' before the position choices.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1007() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                    <br />" & vbCrLf &
            "                    It's possible to track usage statistics (web page visits) to the Passwordstate web site, by adding your own custom JavaScript code below, and select the position on the page where you want the code to be inserted. The code will be inserted on the main /default.aspx page." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                     <strong>Insert the JavaScript code below:</strong>&nbsp;" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 208567, 464, True})
        Return literal
    End Function

    ''' <summary>
    ''' First position choice, with value "0"; it is preselected, so SelectedValue is "0" (no code
    ''' inserted) unless another choice is made.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1009() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do not insert any code"
        Return item
    End Function

    ''' <summary>
    ''' Value "1" stands for right after the opening HEAD tag; the values rise as the position moves
    ''' further down the page.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1010() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Just after the beginning of the HEAD tag"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1011() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Just before the end of the HEAD tag"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1012() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Just before the end of the BODY tag"
        Return item
    End Function

    ''' <summary>
    ''' Adds the four position choices in value order, so each item's index equals its Value.
    ''' Choosing "Just before the end of the HEAD tag" gives SelectedIndex 2 and SelectedValue "2",
    ''' and reordering these adds would break that match.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1008(ByVal items As ListItemCollection)
        Dim noCodeItem As ListItem = __BuildControl__control1009()
        items.Add(noCodeItem)
        Dim headStartItem As ListItem = __BuildControl__control1010()
        items.Add(headStartItem)
        Dim headEndItem As ListItem = __BuildControl__control1011()
        items.Add(headEndItem)
        Dim bodyEndItem As ListItem = __BuildControl__control1012()
        items.Add(bodyEndItem)
    End Sub

    ''' <summary>
    ''' Creates the horizontal radio list that sets where the tracking script goes; without
    ''' AutoPostBack, a choice is only sent with the next form submission.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlTrackingCodePosition() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        TrackingCodePosition = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TrackingCodePosition"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Because control1009 marks its item Selected, the list starts with "Do not insert any
        ' code" chosen.
        __BuildControl__control1008(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 209031, 583, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns whitespace and a single line break.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1013() As LiteralControl
        Dim literal As New LiteralControl("                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 209614, 74, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates a server-side div with the ID editor and no children; unlike the web controls above,
    ''' it is an HTML control, and no stylesheet skin is applied to it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControleditor() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        editor = ctrl
        ctrl.ID = "editor"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 209688, 38, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns trailing whitespace and a line break.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1014() As LiteralControl
        Dim literal As New LiteralControl("  " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    " & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 209726, 74, True})
        Return literal
    End Function
End Class
End Namespace
