' Builds the validators and the whitespace literals between them for the admin system settings
' form, one new control per call. Each validator builder stores the new control in the page field
' of the same name, applies the page's stylesheet skin, then sets the input it checks, the display
' mode and the message. Every builder passes its finished control and four more values to
' __PageInspector_SetTraceData before returning it. Required-field validators reject a blank
' entry, while regular-expression validators accept only unsigned or plus-signed whole numbers,
' optionally followed by a dot and zeros. Many of the password complexity, length and hide checks
' start disabled, so they take part in validation only if Enabled is switched on.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns a new literal holding a line break and eight spaces on every call, which keeps the
    ''' markup's layout between neighbouring validators; DebuggerNonUserCode makes the debugger step
    ''' over it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1035() As LiteralControl
        ' The literal holds only whitespace, so it affects the rendered HTML source, not anything
        ' the browser displays or any validation result.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        ' The trace array always has five slots: the control, Nothing, two integers and a flag;
        ' the flag is True in every literal builder here and False in every validator builder.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 213353
        traceData(3) = 10
        traceData(4) = True
        ' This is called only after the control is fully configured, so the recorded control is
        ' the finished one, and the same instance is then returned to the caller.
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the required check for VeryPoorComplexity; the page field is assigned before
    ''' configuration, so the field and the returned control are one object.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator8() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator8 = validator
        ' The skin is applied first so any theme values land now and the explicit property
        ' assignments on the following lines override them rather than being overwritten.
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator8"
        ' ControlToValidate is only an ID that is resolved when the validator runs; if no control
        ' with this ID exists in the same naming container, ASP.NET throws an HttpException
        ' instead of validating.
        validator.ControlToValidate = "VeryPoorComplexity"
        ' With Display None nothing is rendered next to the input, so a failure is visible only
        ' through something that reads ErrorMessage, such as a validation summary.
        validator.Display = ValidatorDisplay.None
        ' A disabled validator neither evaluates its input nor marks the page invalid, so a blank
        ' VeryPoorComplexity passes until Enabled becomes True.
        validator.Enabled = False
        validator.ErrorMessage = "Very Poor Password Complexity is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 213363
        traceData(3) = 236
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Same whitespace literal as the other literal builders; each call creates a separate instance
    ''' because a control can sit at only one place in the tree.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1036() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 213599
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the required check for WeakComplexity, configured like the VeryPoorComplexity check,
    ''' including starting disabled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator9() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator9 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator9"
        ' WeakComplexity is also targeted by RegularExpressionValidator7; the two are enabled
        ' separately, so switching on only one gives either the blank check or the number check,
        ' not both.
        validator.ControlToValidate = "WeakComplexity"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Weak Password Complexity is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 213609
        traceData(3) = 227
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal that separates the WeakComplexity and AverageComplexity checks in the
    ''' markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1037() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 213836
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the required check for AverageComplexity, created disabled like the other complexity
    ''' checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator10() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator10 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator10"
        ' None of the regular-expression builders here targets AverageComplexity, so once enabled
        ' this check alone rejects only a blank or whitespace-only entry; text such as "abc"
        ' passes it.
        validator.ControlToValidate = "AverageComplexity"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Average Password Complexity is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 213846
        traceData(3) = 234
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal built with the same five-slot trace call as every other literal builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1038() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 214080
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the required check for StrongComplexity; like the other complexity checks it does
    ''' nothing until enabled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator11() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator11 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator11"
        ' A RequiredFieldValidator fails when the trimmed input equals its InitialValue, which is
        ' left at its default here, so "   " fails once the check is enabled.
        validator.ControlToValidate = "StrongComplexity"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Strong Password Complexity is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 214090
        traceData(3) = 232
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal placed between the StrongComplexity and ExcellentComplexity checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1039() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 214322
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the required check for ExcellentComplexity, the last of the five complexity inputs,
    ''' which have one required validator each.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator12() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator12 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator12"
        validator.ControlToValidate = "ExcellentComplexity"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        ' Only the message text differs from the other complexity checks; because Display is None,
        ' this text appears only where ErrorMessage is collected.
        validator.ErrorMessage = "Excellent Password Complexity is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 214332
        traceData(3) = 238
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal between the ExcellentComplexity and PasswordMaskingLength checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1040() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 214570
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the required check for PasswordMaskingLength, the only required validator here whose
    ''' Enabled is explicitly set to True.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator20() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator20 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator20"
        validator.ControlToValidate = "PasswordMaskingLength"
        validator.Display = ValidatorDisplay.None
        ' Because this is True, a blank or whitespace-only PasswordMaskingLength makes the page
        ' invalid on every submit that validates this validator's group.
        validator.Enabled = True
        validator.ErrorMessage = "Password Masking Length is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 214580
        traceData(3) = 233
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal that precedes the numbered password length and hide-in checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1041() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 214813
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the first of three disabled required checks for numbered length inputs; LengthValue1
    ''' through LengthValue3 follow the same pattern, each followed by its matching HideIn check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator13() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator13 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator13"
        ' The target ID ends in 1 and pairs with HideIn1 below; renaming either input means
        ' updating the matching ControlToValidate string by hand.
        validator.ControlToValidate = "LengthValue1"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Password Length 1 is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 214823
        traceData(3) = 219
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal between LengthValue1's and HideIn1's checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1042() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 215042
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the disabled required check for HideIn1, the partner of the LengthValue1 check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator14() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator14 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator14"
        validator.ControlToValidate = "HideIn1"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Hide In 1 is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 215052
        traceData(3) = 206
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal that starts the second length and hide pair.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1043() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 215258
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the disabled required check for LengthValue2, identical to the LengthValue1 check
    ''' apart from ID, target and message.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator15() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator15 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator15"
        validator.ControlToValidate = "LengthValue2"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Password Length 2 is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 215268
        traceData(3) = 219
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal between the second length and hide checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1044() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 215487
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the disabled required check for HideIn2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator16() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator16 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator16"
        validator.ControlToValidate = "HideIn2"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Hide In 2 is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 215497
        traceData(3) = 206
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal that starts the third length and hide pair.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1045() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 215703
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the disabled required check for LengthValue3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator17() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator17 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator17"
        validator.ControlToValidate = "LengthValue3"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Password Length 3 is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 215713
        traceData(3) = 219
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal between the third length and hide checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1046() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 215932
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the disabled required check for HideIn3, the last numbered hide input.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator18() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator18 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator18"
        validator.ControlToValidate = "HideIn3"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Hide In 3 is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 215942
        traceData(3) = 206
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal before the HACheckForImages check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1047() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 216148
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the required check for HACheckForImages; Enabled is never assigned, so it keeps the
    ''' value it has after the skin is applied, which is True by default.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator19() As RequiredFieldValidator
        Dim validator As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator19 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator19"
        validator.ControlToValidate = "HACheckForImages"
        ' As with every validator here, Display is None, so an empty HACheckForImages is reported
        ' only through its ErrorMessage.
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "High Availability Image Check is a required field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 216158
        traceData(3) = 219
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal before the first regular-expression validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1048() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 216377
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds a pattern check for InactivityTimeout; unlike the required checks it never rejects an
    ''' empty entry, because RegularExpressionValidator skips validation when the trimmed input is
    ''' blank.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator1"
        validator.ControlToValidate = "InactivityTimeout"
        validator.Display = ValidatorDisplay.None
        ' A leading digit of 1 to 9 excludes zero: "15", "+15", "30." and "30.00" pass, while "0",
        ' "05", "-3", "1.5" and " 5" fail; there is no digit limit, so "99999999999" also passes.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Inactivity Time Out field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 216387
        traceData(3) = 298
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal between the two timeout pattern checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1049() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 216685
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the pattern check for RemoteInactivityTimeout, which uses the same pattern as the
    ''' InactivityTimeout check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator2"
        validator.ControlToValidate = "RemoteInactivityTimeout"
        validator.Display = ValidatorDisplay.None
        ' The first digit must be 1 to 9, so "0" is rejected here just as it is for
        ' InactivityTimeout, and trailing zeros after a dot are tolerated, as in "20.0".
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Allowed IP Ranges Inactivity Time Out setting"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 216695
        traceData(3) = 324
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal before the ScramblePadMinPinLength check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1050() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 217019
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the pattern check for ScramblePadMinPinLength, using the nonzero-leading pattern, so
    ''' a minimum of 0 is refused while "4" or "+4" passes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator3 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator3"
        validator.ControlToValidate = "ScramblePadMinPinLength"
        validator.Display = ValidatorDisplay.None
        ' A blank value passes this validator, and no required validator here targets
        ' ScramblePadMinPinLength, so an empty field is not stopped by the validators built here.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the ScramblePad Minimum Pin Length"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 217029
        traceData(3) = 309
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal before the clipboard check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1051() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 217338
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the pattern check for AutoClearClipboard, which uses the looser pattern that permits
    ''' zero.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator4() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator4 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator4"
        validator.ControlToValidate = "AutoClearClipboard"
        validator.Display = ValidatorDisplay.None
        ' With [0-9] as the first digit, "0", "007" and "10.00" match, while "-1", "2.5" and "abc"
        ' fail.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Automatically Clear Clipboard field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 217348
        traceData(3) = 309
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal before the AutoHidePasswords check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1052() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 217657
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the pattern check for AutoHidePasswords using the same zero-permitting pattern as
    ''' AutoClearClipboard.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator5() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator5 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator5"
        validator.ControlToValidate = "AutoHidePasswords"
        validator.Display = ValidatorDisplay.None
        ' Tracing "0.": the 0 matches [0-9], \d* matches nothing, the dot is optional and present,
        ' and [0]* matches nothing, so the whole entry passes.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Set Time field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 217667
        traceData(3) = 287
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal before the complexity pattern checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1053() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 217954
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the number check for VeryPoorComplexity, which pairs with RequiredFieldValidator8 on
    ''' the same input; both start disabled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator6() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator6 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator6"
        validator.ControlToValidate = "VeryPoorComplexity"
        validator.Display = ValidatorDisplay.None
        ' The pattern permits a leading zero, so "0" and "00" pass, as does "+3"; the paired
        ' required check is what would catch a blank value.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' Disabled from the start, so even non-numeric text such as "high" passes until Enabled
        ' becomes True.
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Very Poor Password Complexity"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 217964
        traceData(3) = 315
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace literal between the two complexity pattern checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1054() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 218279
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the number check for WeakComplexity, the second input here that has both a required
    ''' check and a pattern check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator7() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator7 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator7"
        validator.ControlToValidate = "WeakComplexity"
        validator.Display = ValidatorDisplay.None
        ' Matches the same strings as the VeryPoorComplexity pattern, so "0" passes here too,
        ' while "1.5" fails because only zeros may follow the dot.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' Starts disabled like RequiredFieldValidator9 on the same input, so WeakComplexity is
        ' unchecked unless at least one of the two is enabled.
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Weak Password Complexity"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 218289
        traceData(3) = 306
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function
End Class
End Namespace
