' Builds part of the admin system settings page: two hidden TextBoxes, a hidden HtmlTextArea,
' literal blocks of whitespace and markup, and a RadCodeBlock wrapping a script that sets up a
' code editor. Each builder creates its control, stores it in a page field where one exists, sets
' its ID and properties, records trace data and returns it. The RadCodeBlock builder calls the
' __control1117 builder itself and attaches the result as its only parsed child. The hidden inputs
' are hidden with inline CSS, so the browser still sends their values with the form.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''HiddenMobileLogoFileName control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHiddenMobileLogoFileName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' The page field is set right after construction, so the field and the returned control
        ' are the same instance.
        Me.HiddenMobileLogoFileName = ctrl
        ' The page's stylesheet theme skin is applied before the properties below, so any value
        ' set after this line wins over the skin's value.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HiddenMobileLogoFileName"
        ' If this box ever posts back, the page's validators are not run for that postback.
        ctrl.CausesValidation = False
        ' The style attribute is written verbatim through IAttributeAccessor, so the input renders
        ' with display none but stays in the form and keeps posting its value.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        ' The trace array holds the control, Nothing, two integers and a Boolean; in this file the
        ' Boolean is False for server controls and True for literal text blocks.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235385, 120, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control1114.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1114() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' A line break plus indentation, kept so the rendered HTML keeps the spacing between tags.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235505, 9, True})
        Return ctrl
    End Function

    '''<summary>
    '''MobileLogoChanged control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMobileLogoChanged() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.MobileLogoChanged = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileLogoChanged"
        ctrl.CausesValidation = False
        ' Hidden the same way as HiddenMobileLogoFileName, so its value travels with the form
        ' without being shown.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235514, 113, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control1115.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1115() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' The HTML comment is sent to the browser as part of the page, so anyone viewing the page
        ' source can read it.
        ctrl.Text = " <!-- Used to determine if the user has changed the Mobile Logo in any way " &
            "-->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235627, 87, True})
        Return ctrl
    End Function

    '''<summary>
    '''HiddenUsageTrackingCode control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHiddenUsageTrackingCode() As Global.System.Web.UI.HtmlControls.HtmlTextArea
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea
        Me.HiddenUsageTrackingCode = ctrl
        ctrl.ID = "HiddenUsageTrackingCode"
        ' This HtmlTextArea is hidden with the same inline style. Unlike the TextBoxes above, this
        ' builder sets no skin and no validation setting.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235714, 88, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control1116.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1116() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' Two line breaks and indentation, giving a blank line in the rendered markup.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235802, 12, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control1117.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1117() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _
            "          var editor = ace.edit(""editor"");" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            editor.setShowPrintMargin(false" & _
            ");" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            editor.getSession().setMode(""ace/mode/powershell""); //PowerShe" & _
            "ll Script" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            $(""#ed" & _
            "itor"").height(parseInt(450));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            $(""#editor"").width(parseInt(1170));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _
            "          //Give the editor focus so we can capture Ctrl-S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            editor.focus();" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            editor.gotoLin" & _
            "e(1);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & ""
        ' The trailing flag is True, so this is recorded as literal text like the other
        ' LiteralControls here.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235870, 451, True})
        Return ctrl
    End Function

    '''<summary>
    '''RadCodeBlock2 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock
        ctrl = New Global.Telerik.Web.UI.RadCodeBlock
        ' Like the other builders, this stores the instance in the page's RadCodeBlock2 field
        ' before configuring it.
        Me.RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"
        Dim ctrl2 As Global.System.Web.UI.LiteralControl
        ' The script literal is built here rather than by the page's own tree building, so it
        ' exists only as a child of this code block.
        ctrl2 = Me.__BuildControl__control1117
        ' AddParsedSubObject attaches the literal the same way parsed markup would, making the
        ' script the block's single child.
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235814, 530, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control1118.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1118() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' Emits closing tags for two div elements, with line breaks and indentation between them.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236344, 44, True})
        Return ctrl
    End Function
End Class
End Namespace
