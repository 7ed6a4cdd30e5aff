' Builds part of the admin system-settings page's control tree: the closing rows of an
' authentication-options tab, the Telerik RadPageView that holds that whole tab, and the opening
' controls of a branding tab. Each builder creates one control or literal HTML fragment,
' configures it, passes it to __PageInspector_SetTraceData and returns it.
' __BuildControlAuthenticationPage then calls the builders in sequence and appends each result to
' the page view, so call order is render order. Named inputs are also written to page members of
' the same name as they are built. Literal fragments open and close HTML elements across several
' controls, so tags only balance over the whole sequence.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the horizontal SafeNetUsernameReadOnly radio list. Its choices come from
    ''' __BuildControl__control345, which receives the list's Items collection and adds to it
    ''' directly, so the items exist before the list is handed back to
    ''' __BuildControlAuthenticationPage.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSafeNetUsernameReadOnly() As System.Web.UI.WebControls.RadioButtonList
        Dim result As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        ' The page's SafeNetUsernameReadOnly member is set before any configuration, so the member
        ' and the returned object are the same instance, and page code that reads the member sees
        ' this list's posted selection.
        SafeNetUsernameReadOnly = ctrl
        ' ApplyStyleSheetSkin applies the page's style sheet theme skin for this control type. It
        ' runs before ID and RepeatDirection are assigned, so those explicit values take
        ' precedence over anything the skin sets.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SafeNetUsernameReadOnly"
        ' Horizontal places the radio buttons side by side in one row instead of stacking them.
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The helper returns nothing and only adds to the collection it is given, so whatever it
        ' adds becomes the list's full set of choices here.
        __BuildControl__control345(ctrl.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        ' New Object(4) gives five slots, indexes 0 to 4, because VB array bounds are upper
        ' indexes rather than lengths. Each builder in this class that records trace data fills
        ' the same five slots: the control, Nothing, two integers and a Boolean.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        ' The two integers are fixed values that differ from builder to builder; nothing in the
        ' method computes them.
        traceData(2) = 88562
        traceData(3) = 324
        ' The flag is False here and for the other input controls and the page view, and True for
        ' every LiteralControl fragment in this class.
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Returns markup that first closes a div and fieldset left open by the preceding fragments,
    ''' then opens the Email Temporary Pin Code fieldset with its padding div and the Pin Code
    ''' Length label. It ends in indentation with no closing tag, so the TempPinCodeLength box
    ''' appended next renders inline after that label, inside the still-open div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control348() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        ' The tags do not balance within this string. It closes elements it did not open and opens
        ' a fieldset and div that only control350 closes, so any edit must be checked against its
        ' neighbours in __BuildControlAuthenticationPage.
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Email Temporary Pin Code Settings</legend>" & vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        Please specify appropriate settings below for when one of the Email Temporary Pin Code authentication options are used." & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                        <strong>Pin Code Length</strong>&nbsp;:&nbsp;" & vbCrLf &
            "                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88886
        traceData(3) = 618
        ' True places this fragment with the other literal builders, unlike the False used for
        ' inputs.
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the Pin Code Length text box, stores it in the TempPinCodeLength member and returns
    ''' it. __BuildControlAuthenticationPage places it straight after the control348 label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTempPinCodeLength() As System.Web.UI.WebControls.TextBox
        Dim result As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        TempPinCodeLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeLength"
        ' MaxLength 100 becomes the browser's maxlength attribute and limits only typing on the
        ' client. Nothing here restricts the value to digits or a range, so both 6 and arbitrary
        ' text pass this layer.
        ctrl.MaxLength = 100
        Dim textBox As System.Web.UI.WebControls.TextBox = ctrl
        ' The Unit(70.0, Pixel) value renders as width:70px, a narrow box sized for a short
        ' number.
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(70.0, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        ' Text starts empty, so the box renders blank unless its Text is assigned later in the
        ' page lifecycle. On postback the posted value replaces this initial text.
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89504
        traceData(3) = 102
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' This literal sits between the two pin-code boxes. Its two line breaks end the length row,
    ''' and the Pin Code Expires in Minutes(s) label introduces TempPinCodeExpires. It opens and
    ''' closes no elements, so editing its text does not affect tag balance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control349() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                        <strong>Pin Code Expires in Minutes(s)</strong>&nbsp;:&nbsp;" & vbCrLf &
            "                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89606
        traceData(3) = 150
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Configured the same way as TempPinCodeLength (70 px, MaxLength 100, empty text) but stored
    ''' in the TempPinCodeExpires member. The label asks for minutes, yet the box accepts any text,
    ''' so reading the value as minutes is up to whatever code reads the member.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTempPinCodeExpires() As System.Web.UI.WebControls.TextBox
        Dim result As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        TempPinCodeExpires = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeExpires"
        ctrl.MaxLength = 100
        ' textBox is just a second reference to ctrl, so assigning Width through it changes the
        ' same control.
        Dim textBox As System.Web.UI.WebControls.TextBox = ctrl
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(70.0, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89756
        traceData(3) = 103
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Closes the div and fieldset opened by control348, then opens the fieldset and padding div
    ''' that surround ScramblePadMinPinLength, ending with its label. Those two elements stay open
    ''' until control351.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control350() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                        <br />                   " & vbCrLf & vbCrLf &
            "                    </div>" & vbCrLf & vbCrLf &
            "                    </fieldset>" & vbCrLf & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">ScramblePad Pin Length</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            If you have chosen to use ScramblePad Authentication, please specify the minimum length of the Pin Number to be used." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Minimum ScramblePad Pin Length</strong>&nbsp;:&nbsp;" & vbCrLf &
            "                            ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89859
        traceData(3) = 659
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Unlike the two pin-code boxes, this one is pre-filled with "4", so a first render shows 4.
    ''' The value is set at construction, so posted data or any later assignment in the lifecycle
    ''' replaces it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlScramblePadMinPinLength() As System.Web.UI.WebControls.TextBox
        Dim result As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        ScramblePadMinPinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScramblePadMinPinLength"
        ctrl.MaxLength = 100
        Dim textBox As System.Web.UI.WebControls.TextBox = ctrl
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(70.0, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        ' The default is the string "4", not a number. Any code that treats
        ' ScramblePadMinPinLength.Text as a minimum length has to parse it first.
        ctrl.Text = "4"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90518
        traceData(3) = 109
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' This is the last fragment appended to the authentication page view. It closes the div and
    ''' fieldset opened in control350, plus one further div opened by an earlier fragment in the
    ''' sequence, leaving the tab's markup balanced when the view ends.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control351() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                            <br />                   " & vbCrLf & vbCrLf &
            "                        </div>" & vbCrLf & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90627
        traceData(3) = 196
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Creates the RadPageView for the authentication tab and stores it in AuthenticationPage. It
    ''' fills the view by calling each child builder and immediately appending the result through
    ''' IParserAccessor.AddParsedSubObject. The view's child order, and so the rendered order of
    ''' labels and inputs, is exactly the call order below, starting with the literal from
    ''' __BuildControl__control237.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAuthenticationPage() As Telerik.Web.UI.RadPageView
        Dim result As Telerik.Web.UI.RadPageView
        ' As with the child controls, the skin is applied before the ID is set, so explicit
        ' property values win.
        Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        AuthenticationPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationPage"
        ' control237 is built at its declaration but is appended first at the parser calls below,
        ' so it still renders ahead of every other child. Moving this construction does not change
        ' the output order; moving its AddParsedSubObject call would.
        Dim literal237 As System.Web.UI.LiteralControl = __BuildControl__control237()
        ' These locals only carry each built control to its parser call. Their declaration order
        ' differs from the add order and has no effect. Builders such as
        ' __BuildControlTempPinCodeLength also store their control in a page member, which is how
        ' the values are reached later.
        Dim disableFormsPasswordResetsList As System.Web.UI.WebControls.RadioButtonList
        Dim literal277 As System.Web.UI.LiteralControl
        Dim bruteForceAttemptsBox As System.Web.UI.WebControls.TextBox
        Dim literal278 As System.Web.UI.LiteralControl
        Dim totpMaxClockDriftBox As System.Web.UI.WebControls.TextBox
        Dim literal279 As System.Web.UI.LiteralControl
        Dim totpDefaultTimeStepBox As System.Web.UI.WebControls.TextBox
        Dim literal280 As System.Web.UI.LiteralControl
        Dim hotpLookAheadWindowSizeBox As System.Web.UI.WebControls.TextBox
        Dim literal281 As System.Web.UI.LiteralControl
        Dim authenticationOptionCombo As Telerik.Web.UI.RadComboBox
        Dim hotpDefaultOTPDigitsBox As System.Web.UI.WebControls.TextBox
        Dim literal282 As System.Web.UI.LiteralControl
        Dim samlCertTypeCombo As Telerik.Web.UI.RadComboBox
        Dim literal286 As System.Web.UI.LiteralControl
        Dim samlCertificateBox As System.Web.UI.WebControls.TextBox
        Dim literal287 As System.Web.UI.LiteralControl
        Dim samlIDPTargetURLBox As System.Web.UI.WebControls.TextBox
        Dim literal288 As System.Web.UI.LiteralControl
        Dim samlIDPIssuerURLBox As System.Web.UI.WebControls.TextBox
        Dim literal289, literal261 As System.Web.UI.LiteralControl
        Dim haSAMLCertTypeCombo As Telerik.Web.UI.RadComboBox
        Dim literal293 As System.Web.UI.LiteralControl
        Dim haSAMLCertificateBox As System.Web.UI.WebControls.TextBox
        Dim literal294 As System.Web.UI.LiteralControl
        Dim haSAMLIDPTargetURLBox As System.Web.UI.WebControls.TextBox
        Dim literal295 As System.Web.UI.LiteralControl
        Dim haSAMLIDPIssuerURLBox As System.Web.UI.WebControls.TextBox
        Dim literal296 As System.Web.UI.LiteralControl
        Dim mobileSAMLCertTypeCombo As Telerik.Web.UI.RadComboBox
        Dim literal300 As System.Web.UI.LiteralControl
        Dim autoPopManualUserIDList As System.Web.UI.WebControls.RadioButtonList
        Dim mobileSAMLCertificateBox As System.Web.UI.WebControls.TextBox
        Dim literal301 As System.Web.UI.LiteralControl
        Dim mobileSAMLIDPTargetURLBox As System.Web.UI.WebControls.TextBox
        Dim literal302 As System.Web.UI.LiteralControl
        Dim mobileSAMLIDPIssuerURLBox As System.Web.UI.WebControls.TextBox
        Dim literal303 As System.Web.UI.LiteralControl
        Dim radiusServerIPBox As System.Web.UI.WebControls.TextBox
        Dim literal304 As System.Web.UI.LiteralControl
        Dim radiusServerPortBox As System.Web.UI.WebControls.TextBox
        Dim literal305, literal265 As System.Web.UI.LiteralControl
        Dim radiusSecretBox As System.Web.UI.WebControls.TextBox
        Dim literal306 As System.Web.UI.LiteralControl
        Dim radiusRetriesBox As System.Web.UI.WebControls.TextBox
        Dim literal307 As System.Web.UI.LiteralControl
        Dim radiusSendTimeoutBox As System.Web.UI.WebControls.TextBox
        Dim literal308 As System.Web.UI.LiteralControl
        Dim radiusReceiveTimeoutBox As System.Web.UI.WebControls.TextBox
        Dim literal309 As System.Web.UI.LiteralControl
        Dim radiusTTLBox As System.Web.UI.WebControls.TextBox
        Dim literal310 As System.Web.UI.LiteralControl
        Dim showDomainsLoginScreensList, autoPopSecurIDUserIDList As System.Web.UI.WebControls.RadioButtonList
        Dim literal314 As System.Web.UI.LiteralControl
        Dim securIDUserIDReadOnlyList As System.Web.UI.WebControls.RadioButtonList
        Dim literal318 As System.Web.UI.LiteralControl
        Dim formsSecurIDOnlyList As System.Web.UI.WebControls.RadioButtonList
        Dim literal322 As System.Web.UI.LiteralControl
        Dim authAnvilURLBox As System.Web.UI.WebControls.TextBox
        Dim literal323 As System.Web.UI.LiteralControl
        Dim authAnvilSiteIDBox As System.Web.UI.WebControls.TextBox
        Dim literal324, literal269 As System.Web.UI.LiteralControl
        Dim authAnvilUsernameAutoPopList As System.Web.UI.WebControls.RadioButtonList
        Dim literal328 As System.Web.UI.LiteralControl
        Dim authAnvilUsernameReadOnlyList As System.Web.UI.WebControls.RadioButtonList
        Dim literal332 As System.Web.UI.LiteralControl
        Dim duoIntegrationKeyBox As System.Web.UI.WebControls.TextBox
        Dim literal333 As System.Web.UI.LiteralControl
        Dim duoSecretKeyBox As System.Web.UI.WebControls.TextBox
        Dim literal334 As System.Web.UI.LiteralControl
        Dim toggleDuoSecretKeyImageButton As System.Web.UI.WebControls.ImageButton
        Dim literal335 As System.Web.UI.LiteralControl
        Dim twoStepADAuthenticationList As System.Web.UI.WebControls.RadioButtonList
        Dim duoAPIHostNameBox As System.Web.UI.WebControls.TextBox
        Dim literal336 As System.Web.UI.LiteralControl
        Dim duoUsernameReadOnlyList As System.Web.UI.WebControls.RadioButtonList
        Dim literal340 As System.Web.UI.LiteralControl
        Dim safeNetUsernameAutoPopList As System.Web.UI.WebControls.RadioButtonList
        Dim literal344 As System.Web.UI.LiteralControl
        Dim safeNetUsernameReadOnlyList As System.Web.UI.WebControls.RadioButtonList
        Dim literal348 As System.Web.UI.LiteralControl
        Dim tempPinCodeLengthBox As System.Web.UI.WebControls.TextBox
        Dim literal349, literal273 As System.Web.UI.LiteralControl
        Dim tempPinCodeExpiresBox As System.Web.UI.WebControls.TextBox
        Dim literal350 As System.Web.UI.LiteralControl
        Dim scramblePadMinPinLengthBox As System.Web.UI.WebControls.TextBox
        Dim literal351 As System.Web.UI.LiteralControl
        ' Casting the page view to IParserAccessor exposes AddParsedSubObject, the entry point
        ' used when parsed markup content is attached to a control. Each call below hands one
        ' child to the page view in sequence.
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' From here on, literals and controls alternate strictly. Fragments such as control348 and
        ' control349 carry the label for the input that follows them, so adding a setting means
        ' inserting both a fragment and its control at the right point.
        parser.AddParsedSubObject(literal237)
        authenticationOptionCombo = __BuildControlAuthenticationOption()
        parser.AddParsedSubObject(authenticationOptionCombo)
        literal261 = __BuildControl__control261()
        parser.AddParsedSubObject(literal261)
        autoPopManualUserIDList = __BuildControlAutoPopManualUserID()
        parser.AddParsedSubObject(autoPopManualUserIDList)
        literal265 = __BuildControl__control265()
        parser.AddParsedSubObject(literal265)
        showDomainsLoginScreensList = __BuildControlShowDomainsLoginScreens()
        parser.AddParsedSubObject(showDomainsLoginScreensList)
        literal269 = __BuildControl__control269()
        parser.AddParsedSubObject(literal269)
        twoStepADAuthenticationList = __BuildControlTwoStepADAuthentication()
        parser.AddParsedSubObject(twoStepADAuthenticationList)
        literal273 = __BuildControl__control273()
        parser.AddParsedSubObject(literal273)
        disableFormsPasswordResetsList = __BuildControlDisableFormsPasswordResets()
        parser.AddParsedSubObject(disableFormsPasswordResetsList)
        literal277 = __BuildControl__control277()
        parser.AddParsedSubObject(literal277)
        bruteForceAttemptsBox = __BuildControlBruteForceAttempts()
        parser.AddParsedSubObject(bruteForceAttemptsBox)
        literal278 = __BuildControl__control278()
        parser.AddParsedSubObject(literal278)
        totpMaxClockDriftBox = __BuildControlTOTPMaxClockDrift()
        parser.AddParsedSubObject(totpMaxClockDriftBox)
        literal279 = __BuildControl__control279()
        parser.AddParsedSubObject(literal279)
        totpDefaultTimeStepBox = __BuildControlTOTPDefaultTimeStep()
        parser.AddParsedSubObject(totpDefaultTimeStepBox)
        literal280 = __BuildControl__control280()
        parser.AddParsedSubObject(literal280)
        hotpLookAheadWindowSizeBox = __BuildControlHOTPLookAheadWindowSize()
        parser.AddParsedSubObject(hotpLookAheadWindowSizeBox)
        literal281 = __BuildControl__control281()
        parser.AddParsedSubObject(literal281)
        hotpDefaultOTPDigitsBox = __BuildControlHOTPDefaultOTPDigits()
        parser.AddParsedSubObject(hotpDefaultOTPDigitsBox)
        literal282 = __BuildControl__control282()
        parser.AddParsedSubObject(literal282)
        samlCertTypeCombo = __BuildControlSAMLCertType()
        parser.AddParsedSubObject(samlCertTypeCombo)
        literal286 = __BuildControl__control286()
        parser.AddParsedSubObject(literal286)
        samlCertificateBox = __BuildControlSAMLCertificate()
        parser.AddParsedSubObject(samlCertificateBox)
        literal287 = __BuildControl__control287()
        parser.AddParsedSubObject(literal287)
        samlIDPTargetURLBox = __BuildControlSAMLIDPTargetURL()
        parser.AddParsedSubObject(samlIDPTargetURLBox)
        literal288 = __BuildControl__control288()
        parser.AddParsedSubObject(literal288)
        samlIDPIssuerURLBox = __BuildControlSAMLIDPIssuerURL()
        parser.AddParsedSubObject(samlIDPIssuerURLBox)
        literal289 = __BuildControl__control289()
        parser.AddParsedSubObject(literal289)
        haSAMLCertTypeCombo = __BuildControlHASAMLCertType()
        parser.AddParsedSubObject(haSAMLCertTypeCombo)
        literal293 = __BuildControl__control293()
        parser.AddParsedSubObject(literal293)
        haSAMLCertificateBox = __BuildControlHASAMLCertificate()
        parser.AddParsedSubObject(haSAMLCertificateBox)
        literal294 = __BuildControl__control294()
        parser.AddParsedSubObject(literal294)
        haSAMLIDPTargetURLBox = __BuildControlHASAMLIDPTargetURL()
        parser.AddParsedSubObject(haSAMLIDPTargetURLBox)
        literal295 = __BuildControl__control295()
        parser.AddParsedSubObject(literal295)
        haSAMLIDPIssuerURLBox = __BuildControlHASAMLIDPIssuerURL()
        parser.AddParsedSubObject(haSAMLIDPIssuerURLBox)
        literal296 = __BuildControl__control296()
        parser.AddParsedSubObject(literal296)
        mobileSAMLCertTypeCombo = __BuildControlMobileSAMLCertType()
        parser.AddParsedSubObject(mobileSAMLCertTypeCombo)
        literal300 = __BuildControl__control300()
        parser.AddParsedSubObject(literal300)
        mobileSAMLCertificateBox = __BuildControlMobileSAMLCertificate()
        parser.AddParsedSubObject(mobileSAMLCertificateBox)
        literal301 = __BuildControl__control301()
        parser.AddParsedSubObject(literal301)
        mobileSAMLIDPTargetURLBox = __BuildControlMobileSAMLIDPTargetURL()
        parser.AddParsedSubObject(mobileSAMLIDPTargetURLBox)
        literal302 = __BuildControl__control302()
        parser.AddParsedSubObject(literal302)
        mobileSAMLIDPIssuerURLBox = __BuildControlMobileSAMLIDPIssuerURL()
        parser.AddParsedSubObject(mobileSAMLIDPIssuerURLBox)
        literal303 = __BuildControl__control303()
        parser.AddParsedSubObject(literal303)
        radiusServerIPBox = __BuildControlRADIUSServerIP()
        parser.AddParsedSubObject(radiusServerIPBox)
        literal304 = __BuildControl__control304()
        parser.AddParsedSubObject(literal304)
        radiusServerPortBox = __BuildControlRADIUSServerPort()
        parser.AddParsedSubObject(radiusServerPortBox)
        literal305 = __BuildControl__control305()
        parser.AddParsedSubObject(literal305)
        radiusSecretBox = __BuildControlRADIUSSecret()
        parser.AddParsedSubObject(radiusSecretBox)
        literal306 = __BuildControl__control306()
        parser.AddParsedSubObject(literal306)
        radiusRetriesBox = __BuildControlRADIUSRetries()
        parser.AddParsedSubObject(radiusRetriesBox)
        literal307 = __BuildControl__control307()
        parser.AddParsedSubObject(literal307)
        radiusSendTimeoutBox = __BuildControlRADIUSSendTimeout()
        parser.AddParsedSubObject(radiusSendTimeoutBox)
        literal308 = __BuildControl__control308()
        parser.AddParsedSubObject(literal308)
        radiusReceiveTimeoutBox = __BuildControlRADIUSReceiveTimeout()
        parser.AddParsedSubObject(radiusReceiveTimeoutBox)
        literal309 = __BuildControl__control309()
        parser.AddParsedSubObject(literal309)
        radiusTTLBox = __BuildControlRADIUSTTL()
        parser.AddParsedSubObject(radiusTTLBox)
        literal310 = __BuildControl__control310()
        parser.AddParsedSubObject(literal310)
        autoPopSecurIDUserIDList = __BuildControlAutoPopSecurIDUserID()
        parser.AddParsedSubObject(autoPopSecurIDUserIDList)
        literal314 = __BuildControl__control314()
        parser.AddParsedSubObject(literal314)
        securIDUserIDReadOnlyList = __BuildControlSecurIDUserIDReadOnly()
        parser.AddParsedSubObject(securIDUserIDReadOnlyList)
        literal318 = __BuildControl__control318()
        parser.AddParsedSubObject(literal318)
        formsSecurIDOnlyList = __BuildControlFormsSecurIDOnly()
        parser.AddParsedSubObject(formsSecurIDOnlyList)
        literal322 = __BuildControl__control322()
        parser.AddParsedSubObject(literal322)
        authAnvilURLBox = __BuildControlAuthAnvilURL()
        parser.AddParsedSubObject(authAnvilURLBox)
        literal323 = __BuildControl__control323()
        parser.AddParsedSubObject(literal323)
        authAnvilSiteIDBox = __BuildControlAuthAnvilSiteID()
        parser.AddParsedSubObject(authAnvilSiteIDBox)
        literal324 = __BuildControl__control324()
        parser.AddParsedSubObject(literal324)
        authAnvilUsernameAutoPopList = __BuildControlAuthAnvilUsernameAutoPop()
        parser.AddParsedSubObject(authAnvilUsernameAutoPopList)
        literal328 = __BuildControl__control328()
        parser.AddParsedSubObject(literal328)
        authAnvilUsernameReadOnlyList = __BuildControlAuthAnvilUsernameReadOnly()
        parser.AddParsedSubObject(authAnvilUsernameReadOnlyList)
        literal332 = __BuildControl__control332()
        parser.AddParsedSubObject(literal332)
        duoIntegrationKeyBox = __BuildControlDuoIntegrationKey()
        parser.AddParsedSubObject(duoIntegrationKeyBox)
        literal333 = __BuildControl__control333()
        parser.AddParsedSubObject(literal333)
        duoSecretKeyBox = __BuildControlDuoSecretKey()
        parser.AddParsedSubObject(duoSecretKeyBox)
        literal334 = __BuildControl__control334()
        parser.AddParsedSubObject(literal334)
        ' The image button is the only ImageButton appended to this page view. It sits between the
        ' fragments that follow duoSecretKeyBox and precede duoAPIHostNameBox.
        toggleDuoSecretKeyImageButton = __BuildControlToggleDuoSecretKeyButton()
        parser.AddParsedSubObject(toggleDuoSecretKeyImageButton)
        literal335 = __BuildControl__control335()
        parser.AddParsedSubObject(literal335)
        duoAPIHostNameBox = __BuildControlDuoAPIHostName()
        parser.AddParsedSubObject(duoAPIHostNameBox)
        literal336 = __BuildControl__control336()
        parser.AddParsedSubObject(literal336)
        duoUsernameReadOnlyList = __BuildControlDuoUsernameReadOnly()
        parser.AddParsedSubObject(duoUsernameReadOnlyList)
        literal340 = __BuildControl__control340()
        parser.AddParsedSubObject(literal340)
        safeNetUsernameAutoPopList = __BuildControlSafeNetUsernameAutoPop()
        parser.AddParsedSubObject(safeNetUsernameAutoPopList)
        literal344 = __BuildControl__control344()
        parser.AddParsedSubObject(literal344)
        ' The final additions use the builders defined in this class, in this order:
        ' SafeNetUsernameReadOnly, control348, TempPinCodeLength, control349, TempPinCodeExpires,
        ' control350, ScramblePadMinPinLength and control351. Their fragments together open and
        ' close the pin-code fieldset and the fieldset around ScramblePadMinPinLength.
        safeNetUsernameReadOnlyList = __BuildControlSafeNetUsernameReadOnly()
        parser.AddParsedSubObject(safeNetUsernameReadOnlyList)
        literal348 = __BuildControl__control348()
        parser.AddParsedSubObject(literal348)
        tempPinCodeLengthBox = __BuildControlTempPinCodeLength()
        parser.AddParsedSubObject(tempPinCodeLengthBox)
        literal349 = __BuildControl__control349()
        parser.AddParsedSubObject(literal349)
        tempPinCodeExpiresBox = __BuildControlTempPinCodeExpires()
        parser.AddParsedSubObject(tempPinCodeExpiresBox)
        literal350 = __BuildControl__control350()
        parser.AddParsedSubObject(literal350)
        scramblePadMinPinLengthBox = __BuildControlScramblePadMinPinLength()
        parser.AddParsedSubObject(scramblePadMinPinLengthBox)
        literal351 = __BuildControl__control351()
        parser.AddParsedSubObject(literal351)
        ' The page view's trace data is recorded only after every child has been appended, with
        ' the flag False as for the other server controls.
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 59587
        traceData(3) = 31258
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' This literal holds only HTML comments marking the end of the authentication tab and the
    ''' start of the branding tab. Browsers receive them but do not display them. It is not among
    ''' the children __BuildControlAuthenticationPage appends, so it does not render inside that
    ''' page view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control352() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf &
            "                <!-- Beginning of Branding Tab -->" & vbCrLf &
            "                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90845
        traceData(3) = 132
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Opens the branding content: a padding div with an introductory sentence, then a fieldset for
    ''' the build-number setting, ending with the prompt that asks who sees the number. control357
    ''' closes this fieldset, while the div stays open past the last fragment in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control353() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        You can specify your Custom Logos and Page Titles for your site." & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Show Passwordstate Build Number</legend>" & vbCrLf & vbCrLf &
            "                           <strong>Show the Build Number at the top of the screen to:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 91031
        traceData(3) = 524
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the "True" choice shown as All Users. It is created already Selected, so on a first
    ''' render with no other selection this radio button is checked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control355() As System.Web.UI.WebControls.ListItem
        Dim result As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        ' Value and Text differ: the list reports "True" as its selected value, while the user
        ' sees All Users.
        item.Value = "True"
        item.Selected = True
        item.Text = "All Users"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds the "False" choice shown as Only Security Administrators. It is not preselected,
    ''' which leaves control355 as the default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control356() As System.Web.UI.WebControls.ListItem
        Dim result As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "Only Security Administrators"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Adds control355 and then control356 to the collection it is given. The add order fixes both
    ''' the display order and the indexes: All Users is index 0 and maps to "True", Only Security
    ''' Administrators is index 1 and maps to "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control354(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim allUsersItem As System.Web.UI.WebControls.ListItem = __BuildControl__control355()
        __ctrl.Add(allUsersItem)
        Dim securityAdminsItem As System.Web.UI.WebControls.ListItem = __BuildControl__control356()
        ' ListItemCollection.Add does not check for existing entries, so running this twice on the
        ' same collection would add a duplicate pair. __BuildControlShowBuilNoToAllUsers calls it
        ' once.
        __ctrl.Add(securityAdminsItem)
    End Sub

    ''' <summary>
    ''' Builds the horizontal radio list for the two build-number choices and stores it in the
    ''' ShowBuilNoToAllUsers member. SelectedValue is a string: for example, "False" after an
    ''' administrator picks Only Security Administrators, and "True" by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlShowBuilNoToAllUsers() As System.Web.UI.WebControls.RadioButtonList
        Dim result As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        ShowBuilNoToAllUsers = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowBuilNoToAllUsers"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The list's Items collection goes to control354, which adds the two choices in order
        ' after the skin and layout are set.
        __BuildControl__control354(ctrl.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 91555
        traceData(3) = 353
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Closes the build-number fieldset opened in control353, then opens the Main Page Title and
    ''' Logo fieldset containing a two-column-style table. The first cell is 450 px wide and is left
    ''' open, so PageTitle renders right after the Page Title Text label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control357() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Main Page Title and Logo</legend>" & vbCrLf & vbCrLf &
            "                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 450px;"">" & vbCrLf &
            "                                         Please specify the main Page Title and Logo for the site.<br /><br />" & vbCrLf &
            "                                         <strong>Page Title Text:</strong> ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 91908
        traceData(3) = 632
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Text box for the page title, stored in PageTitle: 300 px wide, with MaxLength 100 enforced
    ''' only in the browser. No initial Text is set, so its content comes from posted data or a
    ''' later assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPageTitle() As System.Web.UI.WebControls.TextBox
        Dim result As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        PageTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PageTitle"
        ctrl.MaxLength = 100
        Dim textBox As System.Web.UI.WebControls.TextBox = ctrl
        ' This width matches HeaderColumnPadding's, so the two boxes line up across the table
        ' cells.
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(300.0, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 92540
        traceData(3) = 87
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Closes the title cell, adds a 25 px spacer cell, and opens a third cell whose label
    ''' introduces HeaderColumnPadding. That cell stays open for the text box that follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control358() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 25px;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">" & vbCrLf &
            "                                        Provide the following bottom padding for any notification labels positioned to the right of the logo.<br /><br />" & vbCrLf &
            "                                        <strong>Label Bottom Padding:</strong> ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 92627
        traceData(3) = 445
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Configured the same as PageTitle (300 px, MaxLength 100). The label asks for a bottom
    ''' padding value, yet the box accepts any text, so an entry such as 10 stays a string until
    ''' other code converts it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlHeaderColumnPadding() As System.Web.UI.WebControls.TextBox
        Dim result As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        HeaderColumnPadding = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HeaderColumnPadding"
        ctrl.MaxLength = 100
        Dim textBox As System.Web.UI.WebControls.TextBox = ctrl
        Dim width As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(300.0, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93072
        traceData(3) = 97
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Closes the third cell, the row and the table opened in control357, then adds spacing. The
    ''' Main Page Title and Logo fieldset itself stays open after this fragment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control359() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                           " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93169
        traceData(3) = 221
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Holds the literal text "Title Logo", which is used only as TitleLabel's child content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control360() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Title Logo")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93449
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds a Label styled by the CSS class title and stores it in TitleLabel. Its visible text
    ''' is not assigned through Text directly; it comes from the control360 literal passed through
    ''' IParserAccessor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTitleLabel() As System.Web.UI.WebControls.Label
        Dim result As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        TitleLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TitleLabel"
        ctrl.CssClass = "title"
        Dim titleText As System.Web.UI.LiteralControl = __BuildControl__control360()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' When a Label with no child controls receives a LiteralControl this way, it copies the
        ' literal's text into its Text property, so TitleLabel.Text reads "Title Logo" afterwards.
        parser.AddParsedSubObject(titleText)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93390
        traceData(3) = 81
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Returns the text that follows the logo label, giving a recommended image size of 208 wide by
    ''' 24 high and the .png, .gif or .jpg formats. It is guidance only; nothing in this class
    ''' checks an image against it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control361() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" (Recommended size = 208W x 24H, and either .png .gif or .jpg format)" & vbCrLf &
            "                            ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93471
        traceData(3) = 99
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function
End Class
End Namespace
