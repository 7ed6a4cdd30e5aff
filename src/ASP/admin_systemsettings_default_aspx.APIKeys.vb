' Builds the API key part of a system settings page out of small factory methods, each of which
' creates one control, configures it and returns it without attaching it to a parent. Named server
' controls (labels, text boxes, link buttons, radio lists and an image button) are also stored in
' fields of the page, so page logic can read and set key values and options through those fields.
' Literal fragments carry raw HTML that opens and closes table cells, tables, fieldsets and a div
' around the server controls, so the HTML is balanced only when the pieces are emitted in their
' numbered sequence. The markup covers a main API key with two option lists, then separate Hosts,
' Password Generator and Reporting keys, each with a text box, a "Generate New Key" link and a
' warning.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''Label2 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        ' Creates the caption for the main key row; the field is assigned before any property is
        ' set, but it refers to this same object, so the later settings still show through the
        ' field.
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label2 = ctrl

        ' The stylesheet skin is applied before ID, Text and Font are set, so these explicit
        ' values replace any matching values the theme's skin supplies rather than being
        ' overwritten by them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "API Key"
        ' Of the four labels that read "API Key", only this one is made bold; Label1, Label3 and
        ' Label5 keep the default weight.
        ctrl.Font.Bold = True

        ' Every named server control in this class passes False as the last element of this array
        ' and every literal fragment passes True; the ListItem builders make no such call.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52519, 82, False})
        ' The label comes back with no parent; where it lands in the control tree depends on
        ' whoever calls this builder.
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the caption cell and opens the cell for the key box, so it is valid only when
        ' placed between the Label2 output and the APIKey text box.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52601, 120, True})
        Return ctrl
    End Function

    '''<summary>
    '''APIKey control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ' Holds the main API key; with no TextMode or ReadOnly set, it renders as an ordinary
        ' editable single-line input, so the key can be both shown and typed over.
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' Storing the box in the page field is what lets page logic load the current key into it
        ' and read back an edited value on postback.
        Me.APIKey = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "APIKey"
        ' Unit(300.0, Pixel) gives a fixed 300 pixel width, the same width used by the Hosts,
        ' Password Generator and Reporting key boxes.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52721, 68, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace only; it keeps a line break and indentation between the key box and the link
        ' that follows it.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52789, 46, True})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' This caption is not emitted on its own; GenerateNewKeyButton builds it and takes it as
        ' its child.
        ctrl = New Global.System.Web.UI.LiteralControl("Generate New Key")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52911, 16, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenerateNewKeyButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenerateNewKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ' The link that asks for a new main key; as a LinkButton it posts the page back when
        ' clicked, and its caption comes from a child literal instead of the Text property.
        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GenerateNewKeyButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateNewKeyButton"
        ' All four "Generate New Key" links share the stLink2 class, so restyling that class
        ' changes every one of them.
        ctrl.CssClass = "stLink2"
        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ' The caption literal is built first so that it can be attached to the link through the
        ' parser interface just below.
        ctrl1 = __BuildControl__control213()

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        ' AddParsedSubObject hands the caption to the link the same way page markup would, so
        ' "Generate New Key" is what shows inside the rendered anchor.
        parser.AddParsedSubObject(ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52835, 109, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Adds the reset warning, closes the main key table and starts the query-string option
        ' text, leaving the surrounding div and fieldset open for the PreventAPIKeyQS list that
        ' comes next.
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf &
            "                                            <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "            " & vbCrLf &
            "                             <br />" & vbCrLf &
            vbCrLf &
            "                             <strong>Prevent API Keys being included in the QueryString of the API Method call, instead of in the Header Request:</strong>&nbsp;<br />" & vbCrLf &
            "                                    (Note: Specifying the API Keys in the QueryString is less secure than the Header Request)" & vbCrLf &
            "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52944, 644, True})
        Return ctrl
    End Function

    '''<summary>
    '''Constructs a new ListItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ' The "No" choice carries the string "False", a value that Boolean.Parse accepts, as does
        ' "True" on the matching "Yes" item.
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    '''<summary>
    '''Constructs a new ListItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    '''<summary>
    '''Constructs new ListItem controls.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control215(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' The items go in as No then Yes, so index 0 means No in this list, while in WinAPIAllowed
        ' index 0 means Yes; selecting by value ("True" or "False") behaves the same in both
        ' lists.
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control216()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control217()
        __ctrl.Add(listItem)

    End Sub

    '''<summary>
    '''PreventAPIKeyQS control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPreventAPIKeyQS() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ' No item is marked Selected here, so the list starts with nothing chosen and
        ' SelectedValue stays empty until page logic sets or posts back a choice.
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.PreventAPIKeyQS = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventAPIKeyQS"
        ' Horizontal repeat puts "No" and "Yes" side by side on one line instead of stacking them.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The two items are added straight into this list's own Items collection, so no separate
        ' collection has to be copied in.
        __BuildControl__control215(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53588, 308, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the main API fieldset and opens the Windows Integrated API fieldset with its
        ' padded div; the div stays open until __control223 closes it.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                               " & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Windows Integrated API Settings</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                               <strong>Allow users to make calls to the Windows Integrated API:</strong>&nbsp;(The Windows Integrated API does not use API Keys, instead the calling script must pass the authenticated user)." & vbCrLf &
            "                                  &nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53896, 548, True})
        Return ctrl
    End Function

    '''<summary>
    '''Img1 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImg1() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ' An information icon shown beside the Windows Integrated API question; it is an
        ' ImageButton, so a click on it posts the page back like a button.
        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.Img1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Img1"
        ' The image path is stored as a raw attribute through IAttributeAccessor, not through
        ' ImageUrl, so it is written exactly as given, here as a site-root path.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        ' The ToolTip renders as the element's title, which is the only place this help text
        ' appears.
        ctrl.ToolTip = "When this option is enabled, you can further restrict which users are allowed to make calls to this API on the Feature Access screen."
        ' Inline style fixes the icon at 16 by 16 pixels with no border and lowers it 2 pixels so
        ' it lines up with the surrounding text.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54444, 303, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Places a line break between the information icon and the Yes/No choices beneath it.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                 <br />" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54747, 75, True})
        Return ctrl
    End Function

    '''<summary>
    '''Constructs a new ListItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ' This list starts with "Yes", the reverse of the PreventAPIKeyQS list.
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    '''<summary>
    '''Constructs a new ListItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    '''<summary>
    '''Constructs new ListItem controls.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control220(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' Adds Yes then No; code that picks an option by index must take this order into account.
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = __BuildControl__control221()
        __ctrl.Add(listItem)

        listItem = __BuildControl__control222()
        __ctrl.Add(listItem)

    End Sub

    '''<summary>
    '''WinAPIAllowed control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlWinAPIAllowed() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ' Holds the setting for whether users may call the Windows Integrated API; like
        ' PreventAPIKeyQS, it starts with nothing selected.
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.WinAPIAllowed = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WinAPIAllowed"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items are filled before the trace call, so the list is complete when the control is
        ' returned.
        __BuildControl__control220(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54822, 342, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the Windows API div and fieldset, then opens the Hosts API Key fieldset, its
        ' description and a table whose first cell is fixed at 65 pixels for the caption.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                " & vbCrLf &
            "                              </div>" & vbCrLf &
            vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                                " & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Hosts API Key</legend>" & vbCrLf &
            "                             By creating a Hosts API Key below, you can create/delete Hosts records via the API.<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55164, 598, True})
        Return ctrl
    End Function

    '''<summary>
    '''Label1 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' Caption for the Hosts key row; unlike Label2, it sets no bold font.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55762, 65, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control224() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Same cell switch as __control211 with shallower indentation; it has to sit between
        ' Label1 and HostsAPIKey.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55827, 112, True})
        Return ctrl
    End Function

    '''<summary>
    '''HostsAPIKey control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHostsAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ' Holds the Hosts API key, configured exactly like the main key box apart from its ID and
        ' field.
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HostsAPIKey = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostsAPIKey"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55939, 73, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control225() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace between the Hosts key box and its generate link.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56012, 42, True})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Caption text for GenerateNewHostsKeyButton, attached as its child instead of being
        ' rendered directly.
        ctrl = New Global.System.Web.UI.LiteralControl("Generate New Key")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56135, 16, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenerateNewHostsKeyButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenerateNewHostsKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ' Link for a new Hosts key; its own ID sets its postback apart from the other three
        ' generate links, which share the same caption and class.
        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GenerateNewHostsKeyButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateNewHostsKeyButton"
        ctrl.CssClass = "stLink2"
        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = __BuildControl__control226()

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        ' Without this call, the link would have no caption, since Text is never set on it.
        parser.AddParsedSubObject(ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56054, 114, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Ends the Hosts row with its warning, closes that table and fieldset, and opens the
        ' Password Generator fieldset along with a new table for its key row.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "           " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Password Generator API Key</legend>" & vbCrLf &
            "                             By creating a Password Generator API Key below, you can generate random passwords via the API. A separate API Key is used for this purpose, so the API Key above which allows full access for making changes to password records, does not need to be given out just for the purpose of generating random passwords. <br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56168, 1023, True})
        Return ctrl
    End Function

    '''<summary>
    '''Label3 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' Caption for the Password Generator key row; it matches Label1 in text and weight.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label3 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57191, 65, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Cell switch between Label3 and the PasswordGeneratorAPIKey box; reordering the builders'
        ' output would break the table row.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57256, 112, True})
        Return ctrl
    End Function

    '''<summary>
    '''PasswordGeneratorAPIKey control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordGeneratorAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ' Holds the Password Generator key, kept apart from the main key box so each key can be
        ' shown and replaced on its own.
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.PasswordGeneratorAPIKey = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordGeneratorAPIKey"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57368, 85, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace placed before the Password Generator link.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57453, 42, True})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Caption for GenerateNewPGKeyButton; the same wording is built afresh for each link,
        ' since one control instance can have only one parent.
        ctrl = New Global.System.Web.UI.LiteralControl("Generate New Key")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57573, 16, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenerateNewPGKeyButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenerateNewPGKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ' Link for a new Password Generator key; it follows the same build-then-attach caption
        ' pattern as the other generate links.
        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GenerateNewPGKeyButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateNewPGKeyButton"
        ctrl.CssClass = "stLink2"
        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = __BuildControl__control230()

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57495, 111, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Ends the Password Generator row and fieldset, then opens the Reporting API Key fieldset,
        ' its description and the table for its key row.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "    " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Reporting API Key</legend>" & vbCrLf &
            "                             A Reporting API Key is required for the reports on the screen Administration -> Passwordstate Administration -> Reporting to function, and if you would also like to execute any reports from withing your own external scripting environment.<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57606, 940, True})
        Return ctrl
    End Function

    '''<summary>
    '''Label5 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ' Caption for the Reporting key row.
        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label5 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58546, 65, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Cell switch that must sit between Label5 and ReportingAPIKey.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58611, 112, True})
        Return ctrl
    End Function

    '''<summary>
    '''ReportingAPIKey control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlReportingAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ' Holds the Reporting API key; the warning text after it states that clearing this key
        ' stops the reporting screen from working, so an empty value here has an effect.
        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.ReportingAPIKey = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ReportingAPIKey"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58723, 77, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Whitespace placed before the Reporting link.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58800, 42, True})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Caption for GenerateNewReportingAPIKeyButton.
        ctrl = New Global.System.Web.UI.LiteralControl("Generate New Key")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58930, 16, True})
        Return ctrl
    End Function

    '''<summary>
    '''GenerateNewReportingAPIKeyButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenerateNewReportingAPIKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ' Link for a new Reporting key; it is the last server control in this section.
        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GenerateNewReportingAPIKeyButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateNewReportingAPIKeyButton"
        ctrl.CssClass = "stLink2"
        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = __BuildControl__control234()

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58842, 121, False})
        Return ctrl
    End Function

    '''<summary>
    '''Literal control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' The closing fragment: besides the usual reset warning, it adds the note about clearing
        ' the key, then closes the table, the last fieldset and the outer div that the earlier
        ' fragments left open.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it. Clearing this key will prevent the reporting screen from functioning." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")

        ' As with every literal here, the trace call passes True and the fragment is returned for
        ' the caller to place.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58963, 475, True})
        Return ctrl
    End Function


End Class
End Namespace
