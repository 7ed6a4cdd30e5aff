' Builds one stretch of an admin settings form: whitespace literals alternating with validators
' that check the numeric and required fields for hosts, heartbeats, timeouts, mobile access,
' password options and header layout. Every builder follows one pattern: create the control, store
' it in the matching page field if it is a validator, apply the stylesheet skin, set its ID,
' target and rule, pass a five-slot array to __PageInspector_SetTraceData, then return the control
' to the caller. The only state the builders share is those page fields and the trace call, so no
' builder depends on another having run. Five input IDs each get both a RequiredFieldValidator and
' a RegularExpressionValidator, because the pattern check on its own lets an empty box through.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns a literal holding one line break plus eight spaces. It is the whitespace between two
    ''' validator tags, renders verbatim and keeps no state.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1074() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        ' Slot 0 holds the control and slot 1 stays Nothing. The two integers and the Boolean are
        ' passed through exactly as given. The Boolean is True for every literal built here and
        ' False for every validator.
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 224618
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the format check for the Mobile Client Brute Force box. It accepts a whole number of
    ''' at least 1, with an optional leading plus sign and optional trailing decimal zeros.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator27() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        ' The page field is assigned before configuration, so other page code that uses this name
        ' reaches this exact instance.
        RegularExpressionValidator27 = ctrl
        ' The skin is applied before the properties below, so the explicit ID, target and messages
        ' override anything the theme's stylesheet skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator27"
        ' ControlToValidate is an ID that ASP.NET resolves within the same naming container when
        ' validation runs. If no control carries this ID, the failure appears at that point and
        ' not during this build.
        ctrl.ControlToValidate = "MobileBrutForceAttempts"
        ' With Display set to None, nothing renders where the validator sits. ErrorMessage appears
        ' only where the page collects errors, such as a ValidationSummary, so the tab name in the
        ' text is how the admin finds the field.
        ctrl.Display = ValidatorDisplay.None
        ' Worked cases: '5' passes through [1-9], '+12' passes with the optional plus, '10.00'
        ' passes as 10 then a dot then zeros, and '3.' passes because the zeros are optional. '0',
        ' '05', '1.5' and '-3' fail, since the first digit must be 1 to 9 and only zeros may
        ' follow a dot. An empty box is not tested and passes.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Mobile Client Brute Force field on the Mobile Access Options tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 224628
        traceData(3) = 344
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal placed after the brute-force validator, with the same text and Boolean
    ''' flag as the other single-indent literals.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1075() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 224972
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the format check for Password Generator Compliance Retries. Any non-empty value that
    ''' passes stands for at least one retry, because a leading zero or a bare '0' is rejected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator28() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator28 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator28"
        ctrl.ControlToValidate = "PasswordGenComplianceRetries"
        ctrl.Display = ValidatorDisplay.None
        ' The pattern is the same as in the brute-force check, but each validator holds its own
        ' copy of the text. Changing the accepted format therefore means editing each validator.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Password Generator Compliance Retries field on the Miscellaneous tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 224982
        traceData(3) = 353
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal separating the two password-related validators.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1076() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 225335
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the format check for Delay Password Reset Tasks. No required-field validator built
    ''' here targets this ID, so a blank value passes while '0' fails.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator29() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator29 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator29"
        ctrl.ControlToValidate = "DelayPasswordResetTasks"
        ' Display None again keeps the message out of the layout; the tab name in ErrorMessage
        ' points the admin to the field.
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Delay Password Reset Tasks field on the Password Reset Options tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 225345
        traceData(3) = 346
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal ahead of the Security Group pause validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1077() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 225691
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the check for the pause between Security Group synchronizations. It uses a looser
    ''' pattern than its neighbours: one run of digits with word boundaries.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator30() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator30 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator30"
        ctrl.ControlToValidate = "SecurityGroupSyncPause"
        ctrl.Display = ValidatorDisplay.None
        ' RegularExpressionValidator counts a match only when it starts at the first character and
        ' covers the whole input, so this unanchored text acts as a digits-only rule. '0' and
        ' '007' pass, while '+5', '2.0' and '1 2' fail. Unlike the other numeric checks here, it
        ' accepts zero.
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the pause between synchronizing Security Groups"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 225701
        traceData(3) = 308
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the ping packet size validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1078() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 226009
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the format check for the Ping Packet Size box. For '64', the 6 matches [1-9] and the
    ''' 4 matches \d*, so it passes. ' 64' fails because the value is not trimmed before matching
    ''' and nothing may come before the optional plus.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator31() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator31"
        ctrl.ControlToValidate = "PingPacketSize"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Ping Packet Size field"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 226019
        traceData(3) = 293
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the connection timeout validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1079() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 226312
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the format check for the timeout on establishing a connection to a host. Only
    ''' positive whole numbers are accepted, so '30' and '30.0' pass while '0' and '2.5' fail.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator37() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator37 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator37"
        ' Targets the OpenTimeout box. No required-field validator built here covers it, so a
        ' blank value passes.
        ctrl.ControlToValidate = "OpenTimeout"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the establishing a connection to Host field"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 226322
        traceData(3) = 307
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the operation timeout validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1080() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 226629
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the format check for the maximum time any operation may run. The pattern sets no
    ''' upper limit, so '99999999999' passes; only the digit format is checked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator38() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator38 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator38"
        ctrl.ControlToValidate = "OperationTimeout"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the maximum time that any operation can run field"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 226639
        traceData(3) = 318
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the header padding validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1081() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 226957
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the format check for the bottom padding beside the main logo, entered in the
    ''' HeaderColumnPadding box. The leading [1-9] rejects '0', so a padding of zero cannot be
    ''' entered here, although leaving the box blank passes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator49() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator49 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator49"
        ctrl.ControlToValidate = "HeaderColumnPadding"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the bottom padding for labels next to the main logo"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 226967
        traceData(3) = 323
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal with two line-break-plus-indent runs, giving a blank indented line between the
    ''' pattern validators above and the required-field validators below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1082() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        " & vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 227290
        traceData(3) = 20
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Makes Managed Host Offline Days mandatory. The regular-expression check lets empty input
    ''' pass, so this validator supplies the non-empty rule and RegularExpressionValidator32
    ''' supplies the format.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator4"
        ' Both validators target this same ID. A blank box raises only this message, while '0'
        ' raises only the format message. A box holding only spaces also fails here, because the
        ' value is trimmed before it is compared with the empty initial value.
        ctrl.ControlToValidate = "ManagedHostOfflineDays"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Managed Host Offline Days is a required field - found on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 227310
        traceData(3) = 245
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal between the two offline-days required-field validators.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1083() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 227555
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Makes Unmanaged Host Offline Days mandatory. RegularExpressionValidator33 checks the format
    ''' of the same box once it is non-empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator5"
        ctrl.ControlToValidate = "UnmanagedHostOfflineDays"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Unmanaged Host Offline Days is a required field - found on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 227565
        traceData(3) = 249
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the heartbeat ping request validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1084() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 227814
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Makes Heartbeat Ping Requests mandatory. It is paired with RegularExpressionValidator34, so
    ''' '4' passes both checks, '' fails only this one and '0' fails only the other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator21() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator21"
        ctrl.ControlToValidate = "HBPingRequests"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Ping Requests is a required field - found on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 227824
        traceData(3) = 236
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the heartbeat ping timeout validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1085() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 228060
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Makes Heartbeat Ping Timeout mandatory. RegularExpressionValidator35 restricts the same box
    ''' to positive whole numbers.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator22() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator22 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator22"
        ctrl.ControlToValidate = "HBPingTimeout"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Ping Timeout is a required field - found on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 228070
        traceData(3) = 234
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the open port timeout validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1086() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 228304
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Makes Heartbeat Open Port Timeout mandatory. It is paired with RegularExpressionValidator36,
    ''' so both messages name the Hosts tab for the same box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator23() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator23"
        ctrl.ControlToValidate = "HBOpenPortTimeout"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Open Port Timeout is a required field - found on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 228314
        traceData(3) = 243
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the password list title validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1087() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 228557
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Makes the Private Password List Title non-empty. No format rule applies, so any non-blank
    ''' text passes. Unlike the host fields, its message names no tab.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator24() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        RequiredFieldValidator24 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator24"
        ctrl.ControlToValidate = "PrivatePasswordListTitle"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Private Password List Title is a required field"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 228567
        traceData(3) = 225
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal with a blank line and then the indent, separating the required-field group from the
    ''' format validators that follow.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1088() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 228792
        traceData(3) = 12
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Format half of the Managed Host Offline Days pair, matched with RequiredFieldValidator4. '7'
    ''' passes, '0' fails here, and a blank box passes here but fails the required check.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator32() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator32 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator32"
        ctrl.ControlToValidate = "ManagedHostOfflineDays"
        ctrl.Display = ValidatorDisplay.None
        ' Same positive-number pattern as above. '30.' and '+30' count as valid text, so code that
        ' reads the box must parse those forms.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Managed Host Offline Days field on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 228804
        traceData(3) = 327
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal between the two offline-days format validators.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1089() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 229131
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Format half of the Unmanaged Host Offline Days pair, matched with RequiredFieldValidator5.
    ''' '14' passes and '-1' fails because of the minus sign.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator33() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator33"
        ctrl.ControlToValidate = "UnmanagedHostOfflineDays"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Unmanaged Host Offline Days field on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 229141
        traceData(3) = 331
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the heartbeat ping request format validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1090() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 229472
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Format half of the Heartbeat Ping Requests pair, matched with RequiredFieldValidator21.
    ''' Values like '3.00' pass as the whole number 3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator34() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator34 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator34"
        ctrl.ControlToValidate = "HBPingRequests"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Requests field on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 229482
        traceData(3) = 317
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the heartbeat ping timeout format validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1091() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 229799
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Format half of the Heartbeat Ping Timeout pair, matched with RequiredFieldValidator22.
    ''' '1000' passes and '0' fails.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator35() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator35 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator35"
        ctrl.ControlToValidate = "HBPingTimeout"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Timeout field on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 229809
        traceData(3) = 315
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal preceding the open port timeout format validator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1092() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 230124
        traceData(3) = 10
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Format half of the Heartbeat Open Port Timeout pair, matched with RequiredFieldValidator23.
    ''' Its target ID must stay equal to the one used there, or the two checks would guard different
    ''' boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator36() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator36 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator36"
        ctrl.ControlToValidate = "HBOpenPortTimeout"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Open Port Timeout field on the Hosts tab"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 230134
        traceData(3) = 324
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Closing literal with a blank line and then the indent, the last whitespace built in this
    ''' stretch of the form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1093() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 230458
        traceData(3) = 12
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function
End Class
End Namespace
