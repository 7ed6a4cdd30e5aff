' Builds the controls for one stretch of the system settings form. These are regular-expression
' and required-field validators for the numeric brute-force, TOTP, HOTP and RADIUS fields, a
' validation summary that reports their failures in a message box, and four hidden text boxes for
' logo file names and logo change flags, with whitespace literals between them. Each builder
' creates one control, stores it in the matching page field, applies the style sheet skin before
' setting its own properties, and registers it through __PageInspector_SetTraceData before
' returning it. None of the builders adds its control to a parent, so where each one lands in the
' page is up to the caller.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Marked DebuggerNonUserCode so the debugger steps over it, like every builder below; the
    ''' pattern after it is shared by the TOTP clock drift validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator39() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        ' The page field is pointed at the new instance before it is configured, so code-behind
        ' that reads RegularExpressionValidator39 sees this exact object.
        Me.RegularExpressionValidator39 = validator
        ' Skin values are applied first so the explicit ID, target, display mode and message set
        ' next take precedence over anything the theme supplies.
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator39"
        ' ControlToValidate is a control ID resolved when validation runs, so it must stay equal
        ' to the ID of the brute-force text box in the same naming container; renaming one without
        ' the other breaks validation.
        validator.ControlToValidate = "BruteForceAttempts"
        ' With Display set to None nothing renders beside the field; the ErrorMessage surfaces
        ' only through ValidationSummary1.
        validator.Display = ValidatorDisplay.None
        ' ASP.NET requires the match to cover the whole input. So "5", "+12" and "12.00" pass,
        ' while "0", "05", "1.5" and "-3" fail. An empty value is not checked at all, which is why
        ' a required-field validator targets the same box.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Brute Force Attempts authentiation setting"
        ' The third and fourth array entries differ for every control, and the last flag is False
        ' for controls and True for literals; the values are passed through unchanged.
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 230470, 317, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1094() As LiteralControl
        ' Pure layout whitespace between validators; removing it changes only the rendered markup,
        ' not validation.
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 230787, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator40() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator40 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator40"
        validator.ControlToValidate = "TOTPMaxClockDrift"
        validator.Display = ValidatorDisplay.None
        ' Same expression as the brute-force check, so a trailing decimal point with zeros, as in
        ' "30.0", is accepted for clock drift too. Editing one copy does not change the other.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 230797, 298, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1095() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 231095, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator41() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator41 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator41"
        validator.ControlToValidate = "TOTPDefaultTimeStep"
        validator.Display = ValidatorDisplay.None
        ' A different rule from the two above: any number of leading zeros is allowed but no sign
        ' or decimal point. So "30" and "007" pass, while "0", "000", "+30" and "30.0" fail.
        validator.ValidationExpression = "^0*[1-9]\d*$"
        validator.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 231105, 284, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1096() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 231389, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator42() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator42 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator42"
        validator.ControlToValidate = "HOTPLookAheadWindowSize"
        validator.Display = ValidatorDisplay.None
        ' Because the match must span the whole input, this reduces to "digits only". So "6" and
        ' "0" pass, while "+6", "6.0" and "-1" fail. This is looser than the time-step rule above,
        ' since zero is accepted.
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the HOTP Look Ahead Window setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 231399, 296, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1097() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 231695, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator43() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator43 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator43"
        validator.ControlToValidate = "HOTPDefaultOTPDigits"
        validator.Display = ValidatorDisplay.None
        ' Same digits-only rule as the look-ahead window, so "0" and "06" pass while "6.0" is
        ' rejected.
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 231705, 292, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1098() As LiteralControl
        ' Two line breaks here, where the others have one, mark the boundary in the markup between
        ' the TOTP/HOTP group and the RADIUS group.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 231997, 12, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator44() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator44 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator44"
        validator.ControlToValidate = "RADIUSServerPort"
        validator.Display = ValidatorDisplay.None
        ' RADIUS port uses the digits-only rule, so any length of digits passes here, for example
        ' "1812" or "99999999"; no numeric range is enforced by this validator.
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the RADIUS Server Port setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 232009, 285, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1099() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 232294, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator45() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator45 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator45"
        validator.ControlToValidate = "RADIUSRetries"
        validator.Display = ValidatorDisplay.None
        ' Retries, both timeouts and TTL below all share this digits-only expression; only the
        ' target ID and message differ.
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the RADIUS Retries setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 232304, 278, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1100() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 232582, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator46() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator46 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator46"
        validator.ControlToValidate = "RADIUSSendTimeout"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the RADIUS Send Timeout setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 232592, 287, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1101() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 232879, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator47() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator47 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator47"
        validator.ControlToValidate = "RADIUSReceiveTimeout"
        validator.Display = ValidatorDisplay.None
        ' As with the other RADIUS validators, an empty receive timeout is never passed to the
        ' expression.
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the RADIUS Receive Timeout setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 232889, 293, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1102() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 233182, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator48() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        Me.RegularExpressionValidator48 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator48"
        validator.ControlToValidate = "RADIUSTTL"
        validator.Display = ValidatorDisplay.None
        ' Of all the fields validated above, only the five TOTP, HOTP and brute-force ones also
        ' get a required-field validator below; the RADIUS fields rely on this kind of check
        ' alone, so a blank RADIUS value passes.
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the RADIUS TTL setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 233192, 270, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1103() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 233462, 12, True})
        Return literal
    End Function

    ''' <summary>
    ''' Pairs with RegularExpressionValidator39 on the same box: this one rejects an empty or
    ''' whitespace-only value, the other rejects a malformed one. Both messages collect in the
    ''' summary.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        Me.RequiredFieldValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator2"
        validator.ControlToValidate = "BruteForceAttempts"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Brute Force Attempts authentiation is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 233474, 225, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1104() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 233699, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator25() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        Me.RequiredFieldValidator25 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator25"
        ' Covers the blank case that RegularExpressionValidator40 skips for clock drift.
        validator.ControlToValidate = "TOTPMaxClockDrift"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "TOTP Clock Drift is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 233709, 207, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1105() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 233916, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator26() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        Me.RequiredFieldValidator26 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator26"
        ' Covers the blank case that RegularExpressionValidator41 skips for the time step.
        validator.ControlToValidate = "TOTPDefaultTimeStep"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "TOTP Time Step is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 233926, 207, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1106() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 234133, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator27() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        Me.RequiredFieldValidator27 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator27"
        ' Covers the blank case for the look-ahead window; with the digits-only rule, a blank
        ' value would otherwise pass.
        validator.ControlToValidate = "HOTPLookAheadWindowSize"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "HOTP Look Ahead Window is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 234143, 219, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1107() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 234362, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator28() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        Me.RequiredFieldValidator28 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator28"
        ' Covers the blank case for the number of digits, paired with
        ' RegularExpressionValidator43.
        validator.ControlToValidate = "HOTPDefaultOTPDigits"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "HOTP Number of Digits is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 234372, 215, False})
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1108() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 234587, 12, True})
        Return literal
    End Function

    ''' <summary>
    ''' Collects the ErrorMessage of every failing validator in the default validation group, which
    ''' includes all the validators above since none sets a group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim summary As New ValidationSummary()
        Me.ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        ' The fixed 67-pixel height only affects an on-page summary, and that is turned off just
        ' below.
        Dim height As New Unit(67.0, UnitType.Pixel)
        summary.Height = height
        ' Message-box mode shows the collected messages in a client-side alert, and turning
        ' ShowSummary off leaves no inline list. Together with Display None on each validator,
        ' this alert is the only place the messages appear.
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {summary, Nothing, 234599, 120, False})
        Return summary
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1109() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 234719, 11, True})
        Return literal
    End Function

    ''' <summary>
    ''' Holds a logo file name that travels with the form post without being shown; its Text is read
    ''' and written by code outside this builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHiddenTitleLogoFileName() As TextBox
        Dim textBox As New TextBox()
        Me.HiddenTitleLogoFileName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HiddenTitleLogoFileName"
        ' Keeps a postback raised from this box, if AutoPostBack is ever enabled, from running the
        ' validators above.
        textBox.CausesValidation = False
        ' Hiding through a style attribute rather than Visible=False keeps the input rendered, so
        ' its value still round-trips on postback and client script can still set it.
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 234730, 119, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1110() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 234849, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' Same hidden-field setup as HiddenTitleLogoFileName; its posted value is the flag the
    ''' following markup comment refers to.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTitleLogoChanged() As TextBox
        Dim textBox As New TextBox()
        Me.TitleLogoChanged = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "TitleLogoChanged"
        textBox.CausesValidation = False
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 234858, 112, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1111() As LiteralControl
        ' This HTML comment is sent to the browser as literal text and is visible in page source,
        ' not stripped as a server-side comment would be.
        Dim literal As New LiteralControl(" <!-- Used to determine if the user has changed the Title Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 234970, 86, True})
        Return literal
    End Function

    ''' <summary>
    ''' Dialog-logo counterpart of HiddenTitleLogoFileName, configured identically apart from its ID
    ''' and field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHiddenDialogLogoFileName() As TextBox
        Dim textBox As New TextBox()
        Me.HiddenDialogLogoFileName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HiddenDialogLogoFileName"
        textBox.CausesValidation = False
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 235056, 120, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1112() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 235176, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' Dialog-logo counterpart of TitleLogoChanged; the two flags are separate, so a change to one
    ''' logo does not mark the other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDialogLogoChanged() As TextBox
        Dim textBox As New TextBox()
        Me.DialogLogoChanged = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "DialogLogoChanged"
        textBox.CausesValidation = False
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 235185, 113, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1113() As LiteralControl
        ' Like the title-logo literal, this comment reaches the client and carries two trailing
        ' line-and-indent characters that continue the surrounding markup layout.
        Dim literal As New LiteralControl(" <!-- Used to determine if the user has changed the Dialog Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 235298, 87, True})
        Return literal
    End Function

End Class
End Namespace
