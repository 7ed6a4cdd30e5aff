' Builds in code part of the system settings page's control tree: a Base Color section and the
' opening of a Page Background Color section. __BuildControlBaseColorPalettePanel ties the first
' section together. It creates an Ajax panel, then calls the builders for a palette combo box, a
' label literal, a color picker and a trailing literal, and adds each result as a parsed child in
' markup order. The combo box gets its entries through __BuildControl__control383, which calls one
' item builder per palette name. Each builder creates its control, applies the page's stylesheet
' skin, sets properties, hands the control to the trace hook and returns it to its caller. A
' second run of item builders, Apex through Oriel, creates the same kind of palette entries as
' separate objects.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control389 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control389() As Telerik.Web.UI.RadComboBoxItem

        ' Every item builder follows the same steps: create the item, apply the page skin, set
        ' Text and Value to one palette name, pass it to the trace hook, and return it. Only the
        ' name and the constant trace values differ between them.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied before Text and Value are set, so the values written next take
        ' priority over anything the stylesheet skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text is what the drop-down shows, and Value is what the selected item reports on
        ' postback. Keeping both equal makes the stored choice the visible name: picking this
        ' entry yields "Flow".
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"
        ' Hands the new item and a set of constant values to the page inspector trace hook before
        ' the item goes back to the caller.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100121, 52, False})
        ' This builder does not attach the item anywhere itself. __BuildControl__control383 adds
        ' it as its sixth call, so it sits at index 5 of BaseColorPalette's items.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control390 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control390() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' Returns a new Foundry item on every call, so each page build gets its own instance. It
        ' is the seventh item added, at index 6.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100223, 58, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control391 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control391() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' The Median entry is the eighth item added, at index 7. Text and Value stay identical,
        ' like the other entries.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100331, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control392 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control392() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The item Value "Metro" is only a string the combo box reports. It is independent of the
        ' combo box's own Skin property, which also happens to be "Metro". This is the ninth item,
        ' at index 8.
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100437, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control393 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control393() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Module entry is added tenth, so it lands at index 9.
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100541, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control394 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control394() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Office entry is added eleventh, at index 10.
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100647, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control395 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control395() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Opulent entry is added twelfth, at index 11.
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100753, 58, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control396 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control396() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Oriel entry is added thirteenth, at index 12.
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100861, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control397 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control397() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Origin entry is added fourteenth, at index 13.
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100965, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control398 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control398() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Paper entry is added fifteenth, at index 14.
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101071, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control399 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control399() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Solstice entry is added sixteenth, at index 15.
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101175, 60, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control400 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control400() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Technic entry is added seventeenth, at index 16.
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101285, 58, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control401 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control401() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Trek entry is added eighteenth, at index 17.
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101393, 52, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control402 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control402() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The Urban entry is added nineteenth, at index 18.
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101495, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control403 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control403() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Verve is the last entry added, twentieth in order, so it is at index 19 and appears at
        ' the bottom of the drop-down.
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101599, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control383 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control383(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' The collection passed in is BaseColorPalette's Items. Each call appends one new item, so
        ' the call order sets both the displayed order and every item's index: the first call
        ' lands at index 0 and Verve, the twentieth, at index 19. Reordering or removing a call
        ' shifts the index of every item after it.
        __ctrl.Add(Me.__BuildControl__control384())
        __ctrl.Add(Me.__BuildControl__control385())
        __ctrl.Add(Me.__BuildControl__control386())
        __ctrl.Add(Me.__BuildControl__control387())
        __ctrl.Add(Me.__BuildControl__control388())
        __ctrl.Add(Me.__BuildControl__control389())
        __ctrl.Add(Me.__BuildControl__control390())
        __ctrl.Add(Me.__BuildControl__control391())
        __ctrl.Add(Me.__BuildControl__control392())
        __ctrl.Add(Me.__BuildControl__control393())
        __ctrl.Add(Me.__BuildControl__control394())
        __ctrl.Add(Me.__BuildControl__control395())
        __ctrl.Add(Me.__BuildControl__control396())
        __ctrl.Add(Me.__BuildControl__control397())
        __ctrl.Add(Me.__BuildControl__control398())
        __ctrl.Add(Me.__BuildControl__control399())
        __ctrl.Add(Me.__BuildControl__control400())
        __ctrl.Add(Me.__BuildControl__control401())
        __ctrl.Add(Me.__BuildControl__control402())
        __ctrl.Add(Me.__BuildControl__control403())
    End Sub

    '''<summary>
    '''__BuildControlBaseColorPalette control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBaseColorPalette() As Telerik.Web.UI.RadComboBox

        ' Builds the palette drop-down that BaseColorPalettePanel places first among its own
        ' children, after control382.
        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox
        ' The page field is set as soon as the control exists, so code that uses BaseColorPalette
        ' works on the same instance the panel receives.
        Me.BaseColorPalette = __ctrl
        ' The page's stylesheet skin is applied before any property is set, so the explicit ID,
        ' Skin, Width and postback settings below take priority over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID must stay the same on every request so that posted selections and view state map
        ' back to this combo box.
        __ctrl.ID = "BaseColorPalette"
        ' This Skin is the Telerik visual skin name. It is separate from the ASP.NET stylesheet
        ' skin applied just above.
        __ctrl.Skin = "Metro"
        ' Fixes the drop-down at 200 pixels, the same width given to BasePalettePreview, so the
        ' two controls line up.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)
        ' A change of selection posts the page back right away. The combo box sits inside
        ' BaseColorPalettePanel, so that postback goes through the Ajax panel.
        __ctrl.AutoPostBack = True
        ' The postback skips page validation, so changing the palette is not blocked by invalid
        ' input in other fields on the page.
        __ctrl.CausesValidation = False
        ' The items are filled only after the combo box's properties are set, and all twenty come
        ' from __BuildControl__control383 in its fixed order.
        Me.__BuildControl__control383(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99360, 2411, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control404 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control404() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Places two line breaks and a bold Base Color label between the palette drop-down and the
        ' color picker. The CR LF pairs and leading spaces keep the markup's line layout in the
        ' output.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                        <strong>Base Color:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101771, 166, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlBasePalettePreview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBasePalettePreview() As Telerik.Web.UI.RadColorPicker

        ' Builds the color picker that follows the Base Color label inside the panel.
        Dim __ctrl As Telerik.Web.UI.RadColorPicker

        __ctrl = New Telerik.Web.UI.RadColorPicker
        ' The page field is assigned before configuration, so BasePalettePreview refers to the
        ' same picker the panel adds as a child.
        Me.BasePalettePreview = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BasePalettePreview"
        ' Lets the user choose a color outside the preset swatches.
        __ctrl.EnableCustomColor = True
        __ctrl.Skin = "Metro"
        ' The preset is given as an integer cast to ColorPreset, so the result depends on that
        ' enum's numbering. A different number selects a different member.
        __ctrl.Preset = CType(7, Telerik.Web.UI.ColorPreset)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101937, 194, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control405 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control405() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Emits only a line break and indentation after the color picker. It closes out the
        ' panel's children in the same layout as the markup.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102131, 46, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlBaseColorPalettePanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBaseColorPalettePanel() As Telerik.Web.UI.RadAjaxPanel

        ' Assembles the Ajax panel that wraps the palette drop-down and the color picker, so the
        ' drop-down's automatic postback is handled through this panel.
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Telerik.Web.UI.RadAjaxPanel
        ' The page field is assigned before any children are built, so BaseColorPalettePanel
        ' already refers to this panel while its contents are added.
        Me.BaseColorPalettePanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BaseColorPalettePanel"
        ' Children are added through IParserAccessor.AddParsedSubObject, the same path the page
        ' parser uses. Each one joins the panel's controls in the order of these calls.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The order control382, palette drop-down, label literal, color picker, trailing literal
        ' matches the markup. Swapping two calls swaps where those pieces render.
        __parser.AddParsedSubObject(Me.__BuildControl__control382())
        ' Each builder runs at the moment it is called, so the drop-down and its twenty items are
        ' complete before the label literal and color picker are built.
        __parser.AddParsedSubObject(Me.__BuildControlBaseColorPalette())
        __parser.AddParsedSubObject(Me.__BuildControl__control404())
        __parser.AddParsedSubObject(Me.__BuildControlBasePalettePreview())
        __parser.AddParsedSubObject(Me.__BuildControl__control405())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99250, 2950, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control406 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control406() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Closes the cell that holds the base color controls, adds an empty 30 pixel spacer cell,
        ' and opens the top-aligned cell where Image11 and its note appear.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                                <td style=""vertical-align: top; width: 30px;""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102200, 286, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImage11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlImage11() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        ' The page field is set right after creation, so Image11 points at the icon placed in the
        ' cell opened by the previous literal.
        Me.Image11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image11"
        ' The tilde resolves the icon path from the application root, so the path holds wherever
        ' this page sits in the site.
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom aligns the icon's bottom with the lowest point of the text line, keeping it
        ' level with the default-color note that follows.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102486, 100, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control407 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control407() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Finishes the base color section with the default color note beside Image11, then closes
        ' its table, fieldset and cell. It adds a 10 pixel spacer cell and opens a 520 pixel Page
        ' Background Color fieldset containing a table whose first cell holds a Color Palette
        ' label for the controls that follow.
        __ctrl = New System.Web.UI.LiteralControl("&nbsp;Default color is #0080af." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                <td style=""vertical-align: top; width: 10px""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                    <fieldset style=""width: 520px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                    <legend class=""title"">Page Background Color</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                        Please select the Page Background Color to use throughout Passwordstate.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                        <table style=""border: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                                <strong>Color Palette</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102586, 1045, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control408 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control408() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Emits only a line break and indentation after the Color Palette label, matching the
        ' markup's layout.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103701, 54, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control410 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control410() As Telerik.Web.UI.RadComboBoxItem

        ' Starts a second run of palette item builders, Apex through Oriel. They follow the same
        ' steps as the first run: skin, identical Text and Value, trace hook, return.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Apex"
        __ctrl.Value = "Apex"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104008, 52, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control411 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control411() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Aspect entry. As in every builder here, the selected value reported on postback is
        ' exactly the displayed name.
        __ctrl.Text = "Aspect"
        __ctrl.Value = "Aspect"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104118, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control412 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control412() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Civic entry. It appears only in this second run; nothing in the first run builds a Civic
        ' item.
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104232, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control413 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control413() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Concourse entry. Text and Value are identical, so the stored choice is the string
        ' "Concourse".
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104344, 62, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control414 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control414() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Equity entry. A new instance is created each time the builder is called.
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104464, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control415 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control415() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Uses the same name as the Flow item from __BuildControl__control389, but this builder
        ' creates its own object, so the two entries are separate instances.
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104578, 52, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control416 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control416() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Foundry again, as a new object separate from the one built by
        ' __BuildControl__control390.
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104688, 58, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control417 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control417() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Median again, as a new object separate from the one built by __BuildControl__control391.
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104804, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control418 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control418() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Metro again, as a new object separate from the one built by __BuildControl__control392.
        ' Its Value is a palette name, not a skin setting.
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104918, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control419 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control419() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Module again, as a new object separate from the one built by __BuildControl__control393.
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105030, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control420 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control420() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Office again, as a new object separate from the one built by __BuildControl__control394.
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105144, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control421 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control421() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Opulent again, as a new object separate from the one built by
        ' __BuildControl__control395.
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105258, 58, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control422 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control422() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Oriel again, as a new object separate from the one built by __BuildControl__control396.
        ' It is the last builder of the second run.
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105374, 54, False})
        Return __ctrl
    End Function

End Class
End Namespace
