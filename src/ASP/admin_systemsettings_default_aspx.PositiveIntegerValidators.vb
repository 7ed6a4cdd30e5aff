' Builds, one method per control, the whitespace literals and regular-expression validators that
' check the numeric fields of the system settings admin page. The methods come in pairs: a literal
' holding a line break and eight spaces, then a validator. Each validator stores itself in the
' page member of the same name, takes the page's style-sheet skin and points at a text box by ID.
' It then sets a numeric pattern, a hidden display and an error text. No method adds its control
' to a parent; each returns the new instance to its caller, and every method first hands a
' five-slot array with that control in slot 0 to the page's __PageInspector_SetTraceData.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Makes the text that sits between two validators in the output: a carriage return, a line
    ''' feed and eight spaces. A LiteralControl writes its text as is, with no tags or encoding
    ''' around it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1055() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        ' The array has five slots, indexes 0 to 4, because Visual Basic sizes an array by its
        ' upper bound. Slot 0 holds the control just made, and slot 1 is left Nothing.
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        ' Slots 2 to 4 get fixed values that this method passes along without reading. Across this
        ' file the literal builders put True in slot 4 and the validator builders put False.
        traceData(2) = 218595
        traceData(3) = 10
        traceData(4) = True
        ' The array is handed to the page before the control is returned, so the call happens even
        ' though the caller has not yet placed the control anywhere.
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Creates the validator for the average password complexity box and returns it. The same
    ''' sequence of steps repeats in every validator builder below; only the member, ID, target box,
    ''' pattern, message and enabled setting vary, and some builders leave Enabled unset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator8() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        ' Storing the instance in the page member first lets other page code reach this validator
        ' through that member, for example to switch it on, instead of searching the control tree.
        RegularExpressionValidator8 = ctrl
        ' The skin is applied before the properties below are set, so each value set here
        ' overrides what a RegularExpressionValidator skin would supply. Moving this call later
        ' would let the skin overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator8"
        ' ControlToValidate is only an ID string. The text box is looked up by that ID in the same
        ' naming container when the validator checks its properties, and an HttpException is
        ' thrown then if no such control exists.
        ctrl.ControlToValidate = "AverageComplexity"
        ' With Display set to None the validator renders no message of its own and takes no space.
        ' The ErrorMessage below reaches the user only through a validation summary control.
        ctrl.Display = ValidatorDisplay.None
        ' The pattern allows an optional plus sign, one or more digits, then an optional dot
        ' followed only by zeros. Tracing it: "5", "+12", "0", "007" and "12.00" match, while
        ' "12.5", "-3" and "1e3" do not. Empty input is not tested by this validator and counts as
        ' valid, so a blank box needs a separate required check.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' A disabled validator is skipped both in the browser and on the server. The
        ' AverageComplexity box goes unchecked unless something sets Enabled to True before
        ' validation runs.
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Average Password Complexity"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 218605
        traceData(3) = 312
        traceData(4) = False
        ' The array is sent after every property is set, so slot 0 refers to a fully configured
        ' validator.
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' A new LiteralControl is created on every call, so the spacers never share an instance even
    ''' though their text is identical.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1056() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 218917
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the StrongComplexity validator. Apart from its ID, member, target and message, it
    ''' matches the average complexity validator, including starting disabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator9() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator9"
        ctrl.ControlToValidate = "StrongComplexity"
        ctrl.Display = ValidatorDisplay.None
        ' Because a trailing dot with zeros is accepted, text such as "8." or "8.000" passes here.
        ' A parse that expects bare digits, such as Integer.Parse with default styles, would
        ' reject those strings.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Strong Password Complexity"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 218927
        traceData(3) = 310
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Like every literal builder in this file, it gives the control no ID, so the control cannot
    ''' be looked up by a name of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1057() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 219237
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the ExcellentComplexity validator, the third of the three complexity checks. All
    ''' three start disabled and share one pattern, so a change to the accepted format has to be
    ''' made in all three to keep them consistent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator10() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator10"
        ctrl.ControlToValidate = "ExcellentComplexity"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Excellent Password Complexity"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 219247
        traceData(3) = 317
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The literal builders differ from one another only in the value placed in slot 2 of their
    ''' trace arrays; text, slot 3 and slot 4 are the same in each.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1058() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 219564
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the PasswordMaskingLength validator. Unlike the complexity validators before it, this
    ''' one sets Enabled to True explicitly, so it checks its box from creation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator18() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator18 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator18"
        ctrl.ControlToValidate = "PasswordMaskingLength"
        ctrl.Display = ValidatorDisplay.None
        ' With this pattern a masking length of "0" passes, while "-1" and "4.5" fail. The pattern
        ' sets no upper limit, so a long run of digits such as "99999999999" also passes.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = True
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Masking Length"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 219574
        traceData(3) = 312
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1059() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 219886
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the validator for LengthValue1, the first of three length boxes. Like the Hide In
    ''' validators interleaved with the length validators, it starts disabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator11() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator11"
        ctrl.ControlToValidate = "LengthValue1"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 1"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 219896
        traceData(3) = 298
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1060() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 220194
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the HideIn1 validator. The length and Hide In validators alternate 1, 1, 2, 2, 3, 3
    ''' in this file, and each pair targets boxes with the matching digit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator12() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator12"
        ctrl.ControlToValidate = "HideIn1"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 1"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 220204
        traceData(3) = 285
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1061() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 220489
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Validator for LengthValue2, built the same way as the one for LengthValue1, with the same
    ''' pattern and disabled state.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator13() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator13"
        ctrl.ControlToValidate = "LengthValue2"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 2"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 220499
        traceData(3) = 298
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1062() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 220797
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Validator for HideIn2; it is disabled at creation, like the other Hide In validators.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator14() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator14"
        ctrl.ControlToValidate = "HideIn2"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 2"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 220807
        traceData(3) = 285
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1063() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 221092
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Validator for LengthValue3, the last of the three length boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator15() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator15"
        ctrl.ControlToValidate = "LengthValue3"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 3"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 221102
        traceData(3) = 298
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1064() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 221400
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Validator for HideIn3. It is the last validator in this file that is created disabled; every
    ''' builder after it leaves Enabled at its default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator16() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator16"
        ctrl.ControlToValidate = "HideIn3"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 3"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 221410
        traceData(3) = 285
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1065() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 221695
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the HACheckForImages validator. Enabled is never assigned here, so it keeps its
    ''' default of True and validates from creation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator17() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator17"
        ctrl.ControlToValidate = "HACheckForImages"
        ctrl.Display = ValidatorDisplay.None
        ' Using the zero-allowing pattern, an entry of "0" passes this field. "+30" also passes,
        ' with the plus sign still in the text that later code reads.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the High Availability Image Check field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 221705
        traceData(3) = 308
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1066() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 222013
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the ExcessiveEvents validator, the first here whose pattern demands a first digit
    ''' from 1 to 9 instead of 0 to 9.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator19() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator19 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator19"
        ctrl.ControlToValidate = "ExcessiveEvents"
        ctrl.Display = ValidatorDisplay.None
        ' The first digit must be 1 to 9, which rules out zero and leading zeros: "0", "05" and
        ' "0.0" fail, while "10", "+3" and "3.000" pass. Later zeros are still allowed, so "100"
        ' passes.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Excessive Access Events field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 222023
        traceData(3) = 301
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1067() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 222324
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the ExcessiveMinutes validator with the same nonzero pattern, so a minutes value of
    ''' "0" is rejected by the pattern itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator20() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator20"
        ctrl.ControlToValidate = "ExcessiveMinutes"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Excessive Access Minutes field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 222334
        traceData(3) = 303
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1068() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 222637
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the SyslogServerPort validator. It uses the nonzero pattern, so "514" passes and "0"
    ''' fails.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator21() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator21"
        ctrl.ControlToValidate = "SyslogServerPort"
        ctrl.Display = ValidatorDisplay.None
        ' The pattern bounds only the form of the text, not its size. "70000" matches as readily
        ' as "514", because this validator imposes no range.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Syslog Port Number field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 222647
        traceData(3) = 297
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1069() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 222944
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the FailedLoginThresholdCount validator. Unlike the time validator that follows, it
    ''' keeps the zero-allowing pattern, so a count of "0" passes here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator22() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator22 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator22"
        ctrl.ControlToValidate = "FailedLoginThresholdCount"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts count"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 222954
        traceData(3) = 309
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1070() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 223263
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the FailedLoginThresholdTime validator with the nonzero pattern; "0" is rejected
    ''' while "15" passes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator23() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator23"
        ctrl.ControlToValidate = "FailedLoginThresholdTime"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts minutes"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 223273
        traceData(3) = 310
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1071() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 223583
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the NodeAnimationCount validator. Its message names the tab holding the box, which
    ''' helps the user find the field, because with Display None the text is not shown beside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator24() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator24 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator24"
        ctrl.ControlToValidate = "NodeAnimationCount"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Tree Node Animation count on the Miscellaneous tab"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 223593
        traceData(3) = 325
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1072() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 223918
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the TempPinCodeLength validator. The nonzero pattern rejects "0" and "06" but accepts
    ''' "6" and "6.0".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator25() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator25 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator25"
        ctrl.ControlToValidate = "TempPinCodeLength"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Length field on the Authentication Options tab"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 223928
        traceData(3) = 339
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1073() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 224267
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds TempPinCodeExpires, the last validator here. It has the same nonzero pattern and no
    ''' Enabled assignment, so it is active from creation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator26() As RegularExpressionValidator
        Dim result As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator26 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator26"
        ctrl.ControlToValidate = "TempPinCodeExpires"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Expires field on the Authentication Options tab"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 224277
        traceData(3) = 341
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function
End Class
End Namespace
