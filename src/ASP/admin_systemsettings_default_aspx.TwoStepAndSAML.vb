' Creates the controls for the later authentication questions and the one-time-password and SAML2
' sections of the system settings page: Yes/No radio lists, text boxes, SHA1/SHA256
' certificate-type combo items, and the static HTML literals between them. Literals carry the
' fieldset, div and table markup, often opening a block in one literal and closing it in another,
' so literals and the controls between them must keep their sequence. Each radio-list builder
' hands its Items collection to a helper that adds Yes valued "True" and then No valued "False",
' with neither preselected. Builders of named controls store the control in its page field and
' apply the stylesheet skin before other properties.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Question text for the domains dropdown option. It opens with whitespace and a &lt;br /&gt;,
    ''' and the radio list that follows renders right after its trailing spaces.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        " & vbCrLf &
            "                                        <br />" & vbCrLf & vbCrLf &
            "                                        <strong>If one of the Manual AD Authentication options are selected, show a 'Domains' dropdown list to form part of the UserName field:</strong><br />" & vbCrLf &
            "                                        ")
        ' Same five-slot trace record as elsewhere: the literal, Nothing, two integers and a flag.
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 65125
        traceData(3) = 326
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Yes option valued True. Like every Yes/No pair in this section, it is not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option valued False, also unselected, so the list's SelectedIndex stays -1 until an item
    ''' is selected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1 of the domains list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control266(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control267()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control268()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the domains radio list in ShowDomainsLoginScreens. The skin is applied before the ID
    ''' and layout, and items are added last through __BuildControl__control266.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowDomainsLoginScreens() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        ShowDomainsLoginScreens = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ShowDomainsLoginScreens"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control266(list.Items)
        ' Trace data is reported only after the items are in place, so the control passed on is
        ' complete.
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 65451
        traceData(3) = 340
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Question text for making AD authentication a two-step process. Like the others, it ends with
    ''' a line break so the radio list sits on its own line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        " & vbCrLf &
            "                                        <br />" & vbCrLf & vbCrLf &
            "                                        <strong>If using the AD Integrated Authentication version of Passwordstate, and Passthrough Authentication is not selected, make the authentication a two-step process where the user first validates their AD Account, and then the additional Authentication option on the following screen:</strong><br />" & vbCrLf &
            "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 65791
        traceData(3) = 477
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Same Yes-then-No order for the two-step list. Each call builds new ListItem instances rather
    ''' than sharing those of another list, so changing one list's items leaves the others alone.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control270(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control271()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control272()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates TwoStepADAuthentication, laid out horizontally like the other Yes/No lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTwoStepADAuthentication() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        TwoStepADAuthentication = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "TwoStepADAuthentication"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control270(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 66268
        traceData(3) = 340
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Question text for turning off forced periodic changes of login passwords.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        " & vbCrLf &
            "                                        <br />" & vbCrLf & vbCrLf &
            "                                        <strong>If using the Forms Based Authentication version of Passwordstate, or 'Local Login Accounts' within Passwordstate, disable the feature where users need to regularly change their login password:</strong><br />" & vbCrLf &
            "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 66608
        traceData(3) = 391
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control274(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control275()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control276()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates DisableFormsPasswordResets. With no item preselected, its SelectedIndex is -1 until
    ''' a value is selected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDisableFormsPasswordResets() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        DisableFormsPasswordResets = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "DisableFormsPasswordResets"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control274(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 66999
        traceData(3) = 343
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Lead-in for the lockout threshold. Unlike the neighbouring questions, it begins with five
    ''' spaces instead of a line break.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("     " & vbCrLf &
            "                                        " & vbCrLf &
            "                                        <br />" & vbCrLf &
            "                                         <strong>Protect against brute force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>" & vbCrLf &
            "                                        <br />" & vbCrLf &
            "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 67342
        traceData(3) = 393
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates the lockout-threshold box. MaxLength renders as the input's maxlength attribute,
    ''' which caps typed entry at 100 characters. Text starts empty, and nothing on the control
    ''' restricts its content to digits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBruteForceAttempts() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        BruteForceAttempts = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "BruteForceAttempts"
        textBox.MaxLength = 100
        ' 300.0R is a Double literal, which this Unit constructor overload takes together with
        ' UnitType.Pixel.
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 67735
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the div and fieldset of the authentication block, then a td, tr and table opened in
    ''' earlier markup, then opens the TOTP fieldset, its padding div and the first TOTP question.
    ''' The closing tags here balance tags opened elsewhere, so moving or removing this literal
    ''' breaks the layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("                                   " & vbCrLf &
            "                                    </div>" & vbCrLf &
            "                                </fieldset>" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf & vbCrLf &
            "                    </table>" & vbCrLf &
            "                    " & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Time-Based One-Time Password Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for TOTP (Time-Based) One-Time Password Authentication below - TOTP can be hardware token or software based.<br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Allow hardware tokens to have a maximum Clock Drift of:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 67839
        traceData(3) = 835
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Clock-drift box. The literal that follows supplies its unit, seconds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPMaxClockDrift() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        TOTPMaxClockDrift = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "TOTPMaxClockDrift"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 68674
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Starts with a space so that the unit text does not run into the text box before it, then
    ''' asks for the default time step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" specify in seconds" & vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Specify the default Time Step setting (seconds) which will apply to new user accounts added to Passwordstate:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 68777
        traceData(3) = 289
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Default time-step box. The following literal suggests 30 or 60 seconds, but the control
    ''' itself sets no range.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPDefaultTimeStep() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        TOTPDefaultTimeStep = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "TOTPDefaultTimeStep"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 69066
        traceData(3) = 105
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the TOTP div and fieldset and opens the HOTP one, which repeats the TOTP layout at
    ''' the same 1130px width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" Generally 30 or 60 seconds" & vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Counter-Based One-Time Password Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for HOTP (Counter-Based) One-Time Password Authentication below - HOTP can be hardware token or software based.<br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Specify the Look Ahead Window Size for finding a Counter match:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 69171
        traceData(3) = 739
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Look-ahead window box. The next literal gives its meaning: a count of counters to search
    ''' ahead for a match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPLookAheadWindowSize() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HOTPLookAheadWindowSize = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HOTPLookAheadWindowSize"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 69910
        traceData(3) = 109
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Same leading-space pattern as the TOTP unit text, followed by the question on OTP digit
    ''' count.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" Look ahead (x) number of counters to find a match" & vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Specify the default number of Digits used for the One-Time Password:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 70019
        traceData(3) = 279
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Digit-count box. The next literal suggests 6 or 8 digits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPDefaultOTPDigits() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HOTPDefaultOTPDigits = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HOTPDefaultOTPDigits"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 70298
        traceData(3) = 106
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the HOTP section and opens the primary site's SAML2 fieldset. It ends on the
    ''' Certificate Type label, which the combo box below follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" Generally 6 or 8 digits" & vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Primary Site's SAML2 Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for your SAML2 Provider below for your Primary instance of Passwordstate.<br /><br />" & vbCrLf &
            "                             <strong>Note:</strong> The user's email address in Passwordstate must match the email address associated with their SAML 2 provider's account.<br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Certificate Type</strong>" & vbCrLf &
            "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 70404
        traceData(3) = 824
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' SHA1 entry. Text and Value are identical, so reading either one gives SHA1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Combo items are controls too, so they receive the stylesheet skin before their text is
        ' set.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 71380
        traceData(3) = 52
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' SHA256 entry, second in the list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 71466
        traceData(3) = 56
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Adds SHA1 and then SHA256 to the primary site's certificate-type combo box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control283(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim sha1Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control284()
        __ctrl.Add(sha1Item)
        Dim sha256Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control285()
        __ctrl.Add(sha256Item)
    End Sub

    ''' <summary>
    ''' Creates SAMLCertType. ApplyStyleSheetSkin runs before Skin is assigned, so the explicit
    ''' Metro value is the one kept.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        SAMLCertType = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "SAMLCertType"
        comboBox.Skin = "Metro"
        ' Narrow 145px width, enough for the short hash names it lists.
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(145.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control283(comboBox.Items)
        Dim traceData(4) As Object
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 71228
        traceData(3) = 384
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    ''' <summary>
    ''' Label for the certificate text area. It starts a new paragraph after the combo box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>X.509 Certificate:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 71612
        traceData(3) = 177
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Multi-line box, seven rows high and 500px wide, for pasting the X.509 certificate. Unlike
    ''' the URL boxes next to it, it has no MaxLength.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        SAMLCertificate = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLCertificate"
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        textBox.Rows = 7
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        ' The style string goes in through IAttributeAccessor, so the rendered textarea gets
        ' overflow-y: auto and scrolls vertically once a certificate runs past seven rows.
        CType(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 71789
        traceData(3) = 141
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Label for the IDP target URL.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>IDP Target URL:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 71930
        traceData(3) = 176
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Target URL box. Its 1000-character limit is ten times that of the OTP boxes, leaving room
    ''' for long URLs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        SAMLIDPTargetURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLIDPTargetURL"
        textBox.MaxLength = 1000
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 72106
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Label for the IDP issuer URL, which has an extra blank line before it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>IDP Issuer URL:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 72209
        traceData(3) = 178
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Issuer URL box, with the same 1000-character limit and 500px width as the target URL box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        SAMLIDPIssuerURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLIDPIssuerURL"
        textBox.MaxLength = 1000
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 72387
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the primary SAML2 fieldset and opens the High Availability site's fieldset, whose
    ''' text repeats the primary section's email note and Certificate Type label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                     <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">High Availability Site's SAML2 Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for your SAML2 Provider below for your High Availability instance of Passwordstate.<br /><br />" & vbCrLf &
            "                             <strong>Note:</strong> The user's email address in Passwordstate must match the email address associated with their SAML 2 provider's account.<br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Certificate Type</strong>" & vbCrLf &
            "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 72490
        traceData(3) = 819
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' SHA1 entry for the High Availability combo. It is a separate instance from the primary
    ''' combo's SHA1 item, because a control can have only one parent, so items cannot be shared
    ''' between the two combo boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 73463
        traceData(3) = 52
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' SHA256 entry for the High Availability combo, added after SHA1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control292() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 73549
        traceData(3) = 56
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Fills the High Availability certificate-type combo with SHA1 and then SHA256, the same order
    ''' as the primary site's combo, so a given index names the same hash in both.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control290(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim sha1Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control291()
        __ctrl.Add(sha1Item)
        Dim sha256Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control292()
        __ctrl.Add(sha256Item)
    End Sub

End Class
End Namespace
