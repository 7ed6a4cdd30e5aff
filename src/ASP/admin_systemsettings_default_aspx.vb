' Builds the control tree for a system settings administration page and renders its head markup,
' using ASP.NET Web Forms controls and Telerik controls. The constructor runs a one-time shared
' setup (the string resource and the file dependency list) and raises the script timeout. Each
' builder function creates one control, and the head builder calls them in a fixed order, adding
' each result as a child so they render in that order. A custom render delegate for the code block
' joins stored resource text, literal script fragments and a control's client ID into one script.
' A separate family of builders assembles Ajax settings, each mapping a triggering control ID to
' the control IDs it refreshes.
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    <CompilerGlobalScope>
    Partial Public Class admin_systemsettings_default_aspx
        Inherits admin_systemsettings_default

        ''' <summary>
        ''' Shared across all instances, so the resource read and dependency list in the constructor
        ''' are built only by the first instance created in the application domain; later instances
        ''' reuse the stored values.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Resolved once when the class is first used. Holds Nothing when the tracing assembly
        ''' cannot be loaded, which turns every trace call on this page into a no-op.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        ''' <summary>
        ''' The begin and end methods are used in pairs around each chunk written by the code
        ''' block's render delegate.
        ''' </summary>
        Private Shared __PageInspector_BeginRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <DebuggerNonUserCode>
        Public Sub New()
            ' Set before the first-time check, so every instance reports its app-relative path,
            ' not just the first.
            Me.AppRelativeVirtualPath = "~/admin/systemsettings/Default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Dim with (1) declares an upper bound of 1, so the array holds exactly the two
                ' paths assigned below: the markup file and its code-behind.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/systemsettings/Default.aspx"
                dependencies(1) = "~/admin/systemsettings/default.aspx.vb"
                ' Kept in a shared field, so later instances skip rebuilding the list; the flag is
                ' set only after both shared values are stored.
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, so 30,000,000 is about 347 days (30,000,000 /
            ' 86,400 ≈ 347.2). This is set on every construction, not only on the first.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False means methods such as Page_Load are not bound to page events by name;
        ''' any handler for this page must be attached explicitly, or it will not run.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As LiteralControl
            ' Opens the document with the doctype and the html element carrying the XHTML
            ' namespace; the head control is added after this literal.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' The object array is passed unchanged to the tracing helper. The numbers and the flag
            ' have meaning only to that helper and do not affect rendering.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232, 68, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Looks up a public method by name on the tracing helper type. It returns Nothing when
        ''' either the type or the method is missing, so every caller must test the result before
        ''' invoking it.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(helperName As String) As MethodInfo
            ' Passing False for throwOnError makes a missing assembly or type return Nothing
            ' instead of raising an exception; the second False keeps the lookup case-sensitive.
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod returns Nothing if no public method has that name, and the wrappers
                ' below treat that the same as a missing type.
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Invokes the static helper (the target is Nothing) with the caller's array as its
        ''' argument list; ParamArray also accepts the explicit arrays that every builder here
        ''' passes.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Opens a trace span before a chunk is written. In the render delegate, every call is
        ''' followed by a matching end call after the write.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Closes the span opened by the latest begin call; it receives only the writer.
        ''' </summary>
        Private Sub __PageInspector_EndRenderTracing(parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            ' The leading "~" is resolved against the application root when the link renders, so
            ' this stylesheet path follows the application wherever it is mounted.
            link.Href = "~/App_Themes/stylesheet-8000.css"
            ' HtmlLink has no properties for rel or type, so they are written as raw attributes
            ' through IAttributeAccessor.
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 336, 81, False})
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As LiteralControl
            ' These script paths are emitted verbatim with no "~" resolution, so changing the
            ' application's virtual path does not change them. The editor mode script is listed
            ' after ace.js, which it extends.
            Dim ctrl As New LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-8000.min.js""></script>" & vbCrLf &
                "<script src=""/App_JScript/ace.js"" type=""text/javascript"" charset=""utf-8""></script>" & vbCrLf &
                "<script src=""/App_JScript/mode-powershell.js""></script>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 417, 312, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As HtmlTitle
            ' Created with no text, so the title renders empty unless its text is set before
            ' rendering.
            Dim pageTitle As New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {pageTitle, Nothing, 729, 15, False})
            Return pageTitle
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            ' Assigns the page field before returning, so code-behind can reach this control
            ' through litHead once the tree is built.
            litHead = ctrl
            ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 746, 43, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As LiteralControl
            ' Page-local styles. The #editor rules apply to the element with that id, and the
            ' RadUpload rules hide the upload control's fake text input and shrink its file input.
            Dim ctrl As New LiteralControl(vbCrLf &
                "    <style type=""text/css"">" & vbCrLf &
                "        .tdStyle" & vbCrLf &
                "        {" & vbCrLf &
                "        " & vbTab & "height: 30px;" & vbCrLf &
                "        " & vbTab & "vertical-align: text-top;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        .style1" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 100%;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style2" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 190px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style3" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style7" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style10" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 405px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style11" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 396px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style12" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style13" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 177px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style14" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 437px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style15" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 26px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style17" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        div.RadUpload .ruFakeInput" & vbCrLf &
                "        {" & vbCrLf &
                "            visibility: hidden;" & vbCrLf &
                "            width: 0;" & vbCrLf &
                "            padding: 0;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        div.RadUpload .ruFileInput" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 1; /* leave without the px, otherwise the upload button doesn't work*/" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        .ruBrowse" & vbCrLf &
                "       {" & vbCrLf &
                "           background-position: 0 -46px !important;" & vbCrLf &
                "           width: 120px !important;" & vbCrLf &
                "       }" & vbCrLf &
                vbCrLf &
                "       #editor { " & vbCrLf &
                "            position: relative;" & vbCrLf &
                "            top: 0;" & vbCrLf &
                "            right: 0;" & vbCrLf &
                "            bottom: 0;" & vbCrLf &
                "            left: 0;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        #editor {" & vbCrLf &
                "            border: 1px solid #DDD;" & vbCrLf &
                "            border-radius: 4px;" & vbCrLf &
                "            border-bottom-right-radius: 0px;" & vbCrLf &
                "            margin-top: 5px;" & vbCrLf &
                "        }" & vbCrLf &
                "    </style>" & vbCrLf &
                " ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 789, 2074, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            ' As with litHead, the page field is assigned here, so other page code can reach the
            ' block by name.
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' The code block gets no parsed children. All of its output comes from this delegate,
            ' which is called in place of rendering child controls.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 2863, 14081, False})
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes the code block's script in five chunks whose order is required. The literal
        ''' fragments are partial script text that only become valid once the client ID is written
        ''' between them.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 2919, 12308, True})
            ' Writes a slice of the page's string resource, loaded in the constructor, as UTF-8;
            ' the True flag marks the slice as ASCII-only.
            Me.WriteUTF8ResourceString(__w, 0, 2520, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 15227, 45, False})
            ' Writes the rendered client ID, so script selectors match the element after any
            ' naming container has prefixed its ID; the bare server ID would not match.
            __w.Write(MobileAccessPermissionsDefault.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 15272, 149, True})
            ' Begins by closing a $("# selector that the previous chunk must leave open. In the
            ' else branch it sets the setting to 'False' through setRadVal, then opens another
            ' selector for the next client ID.
            __w.Write(""").find('input').prop('disabled', '');" & vbCrLf &
                "        }" & vbCrLf &
                "        else {" & vbCrLf &
                "            setRadVal('MobileAccessPermissionsDefault', 'False')" & vbCrLf &
                "            $(""#")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 15421, 45, False})
            ' Same client ID again, completing the selector that the previous fragment left open.
            __w.Write(MobileAccessPermissionsDefault.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 15466, 1455, True})
            ' The second slice continues where the first ended: the first covers offsets 0 to 2519
            ' (offset 0, size 2520), and this one starts at 2520 and spans 77.
            Me.WriteUTF8ResourceString(__w, 2520, 77, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            ' The argument is the tag name the control renders as.
            Dim head As New HtmlHead("head")
            ' Stored in the page field before any children are added, so the head is reachable
            ' even while the head builder is still running.
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control3()
            Dim scripts As LiteralControl
            Dim pageTitle As HtmlTitle
            Dim headLiteral As Literal
            Dim styles As LiteralControl
            Dim codeBlock As RadCodeBlock
            ' Children are added through IParserAccessor, the same path the markup parser uses.
            ' They join the head's controls in call order and render in that order: link, scripts,
            ' title, literal, style block, code block.
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            scripts = __BuildControl__control4()
            parser.AddParsedSubObject(scripts)
            pageTitle = __BuildControl__control5()
            parser.AddParsedSubObject(pageTitle)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            styles = __BuildControl__control6()
            parser.AddParsedSubObject(styles)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            ' Reported after all children are built, so the children's trace calls reach the
            ' helper before the head's.
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 300, 16653, False})
            Return head
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control7() As LiteralControl
            ' Opens the body element; the content that follows is added after the head.
            Dim ctrl As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16953, 14, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16999, 7, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            ' The page field is set so code-behind and Ajax features can reach the script manager
            ' by name.
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds, so 3600 gives each asynchronous postback up to
            ' one hour before the client stops waiting.
            scriptManager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 17006, 119, False})
            Return scriptManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17125, 6, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control13() As AjaxUpdatedControl
            ' An updated-control entry refers to its target only by ID string, so renaming that
            ' control in markup requires changing this string as well.
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "ToggleDuoSecretKeyButton"
            ' Inline render mode wraps the refreshed control in a span rather than a block-level
            ' div, so it stays in line with the surrounding content.
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control14() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "DuoSecretKey"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control12(__ctrl As AjaxUpdatedControlsCollection)
            ' Added in order: a request from the toggle button refreshes the button itself and the
            ' key field it toggles.
            Dim first As AjaxUpdatedControl = __BuildControl__control13()
            __ctrl.Add(first)
            Dim second As AjaxUpdatedControl = __BuildControl__control14()
            __ctrl.Add(second)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control11() As AjaxSetting
            ' Each AjaxSetting pairs the control whose request triggers an update (AjaxControlID)
            ' with its UpdatedControls collection. The helper fills that collection in place
            ' rather than returning a list.
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "ToggleDuoSecretKeyButton"
            ' The collection already exists on the new setting, so the helper only appends entries
            ' to it.
            __BuildControl__control12(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control17() As AjaxUpdatedControl
            ' No render mode is set on these three logo entries, so they use the default mode,
            ' unlike the toggle entries above.
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "PasswordstateLogo"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control18() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "DialogLogo"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control19() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "MobileLogo"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control16(__ctrl As AjaxUpdatedControlsCollection)
            Dim first As AjaxUpdatedControl = __BuildControl__control17()
            __ctrl.Add(first)
            Dim second As AjaxUpdatedControl = __BuildControl__control18()
            __ctrl.Add(second)
            Dim third As AjaxUpdatedControl = __BuildControl__control19()
            __ctrl.Add(third)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control15() As AjaxSetting
            Dim setting As New AjaxSetting()
            ' The Ajax manager itself is the trigger here, so requests raised through it refresh
            ' all three logo images together.
            setting.AjaxControlID = "RadAjaxManager1"
            __BuildControl__control16(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control22() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "MainPanel"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control21(__ctrl As AjaxUpdatedControlsCollection)
            Dim first As AjaxUpdatedControl = __BuildControl__control22()
            __ctrl.Add(first)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control20() As AjaxSetting
            Dim setting As New AjaxSetting()
            ' The test button refreshes the whole main panel, a broader update than any other
            ' setting in this family.
            setting.AjaxControlID = "TestButton"
            __BuildControl__control21(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control25() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "BaseColorPalettePanel"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control24(__ctrl As AjaxUpdatedControlsCollection)
            Dim first As AjaxUpdatedControl = __BuildControl__control25()
            __ctrl.Add(first)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control23() As AjaxSetting
            Dim setting As New AjaxSetting()
            ' Selecting in the base palette refreshes the panel that contains it; the background
            ' palette below follows the same pattern.
            setting.AjaxControlID = "BaseColorPalette"
            __BuildControl__control24(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control28() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "DefaultPasswordGenerator"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control27(__ctrl As AjaxUpdatedControlsCollection)
            Dim first As AjaxUpdatedControl = __BuildControl__control28()
            __ctrl.Add(first)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control26() As AjaxSetting
            Dim setting As New AjaxSetting()
            ' A change to this option refreshes the default generator control, so its state can
            ' reflect the new option.
            setting.AjaxControlID = "PreventPersonalGenerator"
            __BuildControl__control27(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control31() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "BackgroundColorPalettePanel"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control30(__ctrl As AjaxUpdatedControlsCollection)
            Dim first As AjaxUpdatedControl = __BuildControl__control31()
            __ctrl.Add(first)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control29() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "BackgroundColorPalette"
            __BuildControl__control30(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control34() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            ' Saving refreshes the button itself, the logo, the PIN length field and the usage
            ' tracking block, all inline, so their server-side changes appear without a full page
            ' reload.
            updated.ControlID = "SaveButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control35() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "PasswordstateLogo"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control36() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "ScramblePadMinPinLength"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control37() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "UsageTrackingDIV"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control33(__ctrl As AjaxUpdatedControlsCollection)
            Dim first As AjaxUpdatedControl = __BuildControl__control34()
            __ctrl.Add(first)
            Dim second As AjaxUpdatedControl = __BuildControl__control35()
            __ctrl.Add(second)
            Dim third As AjaxUpdatedControl = __BuildControl__control36()
            __ctrl.Add(third)
            Dim fourth As AjaxUpdatedControl = __BuildControl__control37()
            __ctrl.Add(fourth)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control32() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "SaveButton"
            __BuildControl__control33(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control40() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "SaveCloseButton"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control41() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "PasswordstateLogo"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control42() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "ScramblePadMinPinLength"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control43() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "UsageTrackingDIV"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control39(__ctrl As AjaxUpdatedControlsCollection)
            ' Same four targets as the save button's list, but built from separate instances, so
            ' editing one list does not change the other.
            Dim first As AjaxUpdatedControl = __BuildControl__control40()
            __ctrl.Add(first)
            Dim second As AjaxUpdatedControl = __BuildControl__control41()
            __ctrl.Add(second)
            Dim third As AjaxUpdatedControl = __BuildControl__control42()
            __ctrl.Add(third)
            Dim fourth As AjaxUpdatedControl = __BuildControl__control43()
            __ctrl.Add(fourth)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control38() As AjaxSetting
            Dim setting As New AjaxSetting()
            ' Triggered by the save-and-close button; its first target is the button itself, then
            ' the same three controls the save button refreshes.
            setting.AjaxControlID = "SaveCloseButton"
            __BuildControl__control39(setting.UpdatedControls)
            Return setting
        End Function
    End Class
End Namespace
