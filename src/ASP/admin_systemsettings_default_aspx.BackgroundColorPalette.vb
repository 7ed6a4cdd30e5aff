' Builds part of the control tree for a system settings page: a tabbed page view for branding, the
' background color chooser inside it, and the start of a section for checking new builds. Each
' builder method creates one control, applies the page skin, sets its properties, and returns it
' to the parent builder. Parent builders attach the children in a fixed order, so literal HTML
' fragments and server controls come out in sequence and form well-nested table, fieldset and div
' markup. Each builder that creates a named control also assigns it to the matching page field, so
' page code works with the same instance that is rendered.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds one entry of the background palette list. The same pattern repeats for each palette
    ''' entry that follows, and only the label differs between them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control423() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The page's style sheet skin is applied before any property is set, so the explicit Text
        ' and Value assignments below take priority over skin defaults.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value are the same string, so the value read back from the combo box is the
        ' palette name itself. Choosing this entry, for example, yields the value "Origin".
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"
        ' Hands the new item to the page's trace hook along with fixed arguments, then returns it
        ' to the list builder that adds it to the combo box.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105486, 56, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control424() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105600, 54, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control425() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105712, 60, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control426() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105830, 58, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control427() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105946, 52, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control428() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106056, 54, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control429() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106168, 54, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the given item collection with twenty entries in a fixed order, one per builder call.
    ''' The call order is the order shown in the dropdown and sets each item's index, so moving a
    ''' line changes both.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control409(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control410
        ' Add appends to the collection that was passed in, so the caller must pass the Items of
        ' the combo box that should show these entries.
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control411
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control412
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control413
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control414
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control415
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control416
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control417
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control418
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control419
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control420
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control421
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control422
        __ctrl.Add(__ctrl13)

        ' Entries fourteen to twenty come from the seven item builders defined above in this
        ' class, in the same order as those methods appear.
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control423
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control424
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control425
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control426
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control427
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control428
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control429
        __ctrl.Add(__ctrl20)

    End Sub

    ''' <summary>
    ''' Creates the background palette combo box, stores it in the page field, sizes it, and loads
    ''' its twenty palette entries.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBackgroundColorPalette() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        ' The field is assigned before any configuration, so page code and event handlers that
        ' read BackgroundColorPalette see this exact instance with all settings applied.
        Me.BackgroundColorPalette = New Global.Telerik.Web.UI.RadComboBox
        __ctrl = Me.BackgroundColorPalette
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColorPalette"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With AutoPostBack on, choosing a palette sends the form back to the server at once, so
        ' the page can react to the selection without a separate button.
        __ctrl.AutoPostBack = True
        ' The immediate post caused by a palette change skips the page validators, so an invalid
        ' value elsewhere on the form cannot block it.
        __ctrl.CausesValidation = False

        ' Items are added only after the control exists and is configured, and they go into this
        ' instance's own Items collection.
        Me.__BuildControl__control409(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103755, 2601, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Static markup that adds two line breaks and a bold caption between the palette combo box and
    ''' the color picker.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control430() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                <br /><br />" & vbCrLf & _
            "                                                <strong>Page Background Color:</strong>" & vbCrLf & _
            "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106356, 201, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the color picker that sits beside the palette list, stores it in
    ''' BackgroundPalettePreview, and sets its look and width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBackgroundPalettePreview() As Global.Telerik.Web.UI.RadColorPicker

        Dim __ctrl As Global.Telerik.Web.UI.RadColorPicker

        Me.BackgroundPalettePreview = New Global.Telerik.Web.UI.RadColorPicker
        __ctrl = Me.BackgroundPalettePreview
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundPalettePreview"
        ' Custom colors are enabled, so a user is not limited to the preset swatches and can enter
        ' any color.
        __ctrl.EnableCustomColor = True
        __ctrl.Skin = "Metro"
        ' The preset is set from a fixed integer converted to the ColorPreset enumeration. The
        ' picker shows whichever swatch set that enumeration value selects.
        __ctrl.Preset = CType(7, Global.Telerik.Web.UI.ColorPreset)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106557, 208, False})
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control431() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106765, 54, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the panel that holds the palette combo box and the color picker. It adds five
    ''' children in order: a leading literal, the combo box, the caption, the picker and trailing
    ''' whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBackgroundColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        ' The panel field is assigned first, so page code can refer to BackgroundColorPalettePanel
        ' as the container of both controls.
        Me.BackgroundColorPalettePanel = New Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = Me.BackgroundColorPalettePanel
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColorPalettePanel"

        ' AddParsedSubObject through IParserAccessor adds each child the same way parsed markup
        ' would. Children render in the order they are added.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control408
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
        ' The combo box is inside this panel, so its automatic postback on selection is handled
        ' through the panel.
        __ctrl2 = Me.__BuildControlBackgroundColorPalette
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control430
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadColorPicker
        ' The picker is added after the caption literal, so it renders below the "Page Background
        ' Color" label.
        __ctrl4 = Me.__BuildControlBackgroundPalettePreview
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control431
        __parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103631, 3211, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Static markup that closes the current table cell, inserts an empty 30 pixel spacer column,
    ''' and opens the cell that holds the readability note.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control432() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            "                                                </td>" & vbCrLf & _
            "                                                <td style=""vertical-align: top; width: 30px;""></td>" & vbCrLf & _
            "                                                <td style=""vertical-align: top;"">" & vbCrLf & _
            "                                                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106842, 296, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the small info icon shown before the background color note and stores it in Image10.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.Image10 = New Global.System.Web.UI.WebControls.Image
        __ctrl = Me.Image10
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image10"
        ' The leading tilde makes the image path resolve from the application root, so the icon
        ' loads no matter which folder the page is served from.
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        ' Bottom alignment keeps the 16 pixel icon level with the baseline of the note text that
        ' follows it.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107138, 100, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Holds the readability note and then closes, in order, the cell, row and table, the fieldset,
    ''' the outer cell, row and table, and finally the tab's div. Changing this text affects how all
    ''' of those earlier elements are nested.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control433() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Note: It is recommended you use white or light background colors for better readability." & vbCrLf & _
            "                                                </td>" & vbCrLf & _
            "                                            </tr>" & vbCrLf & _
            "                                        </table>" & vbCrLf & _
            "                                    </fieldset>" & vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
            "                        </table>" & vbCrLf & _
            "                        " & vbCrLf & _
            "                         <br />" & vbCrLf & _
            "                    </div>" & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107238, 512, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the branding tab as a page view with 43 children added strictly in order. Literal
    ''' fragments alternate with controls such as text boxes, labels, images, logo restore buttons,
    ''' upload controls and the two color palette panels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlBrandingPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        ' The page view is stored in BrandingPage before its children are added, so page code can
        ' reach the tab container directly.
        Me.BrandingPage = New Global.Telerik.Web.UI.RadPageView
        __ctrl = Me.BrandingPage
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BrandingPage"

        ' Every child is added through the parser accessor. Swapping any two lines changes both
        ' the markup order and which literal opens or closes the tags around each control.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control353
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList
        ' The build number radio list is the first control after the opening literal, so it
        ' appears at the top of the tab.
        __ctrl2 = Me.__BuildControlShowBuilNoToAllUsers
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control357
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControlPageTitle
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control358
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControlHeaderColumnPadding
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control359
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Label
        __ctrl8 = Me.__BuildControlTitleLabel
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control361
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl10 = Me.__BuildControlLogoBaseColorDiv
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control364
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadButton
        __ctrl12 = Me.__BuildControlRestoreLogoButton
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control365
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadAsyncUpload
        ' Each of the three logo sections follows the same order: title text box, label, logo
        ' image, restore button and upload control, with literal markup between them.
        __ctrl14 = Me.__BuildControlAsyncUpload1
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control367
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox
        __ctrl16 = Me.__BuildControlDialogTitle
        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control368
        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.WebControls.Label
        __ctrl18 = Me.__BuildControlDialogLabel
        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control370
        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlImage
        __ctrl20 = Me.__BuildControlDialogLogo
        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control371
        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadButton
        __ctrl22 = Me.__BuildControlRestoreDialogLogoButton
        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As Global.System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control372
        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadAsyncUpload
        __ctrl24 = Me.__BuildControlAsyncUpload2
        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As Global.System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control374
        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.System.Web.UI.WebControls.TextBox
        __ctrl26 = Me.__BuildControlMobileTitle
        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As Global.System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control375
        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.System.Web.UI.WebControls.Label
        __ctrl28 = Me.__BuildControlLabel4
        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As Global.System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control377
        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As Global.System.Web.UI.HtmlControls.HtmlImage
        __ctrl30 = Me.__BuildControlMobileLogo
        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As Global.System.Web.UI.LiteralControl
        __ctrl31 = Me.__BuildControl__control378
        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As Global.Telerik.Web.UI.RadButton
        __ctrl32 = Me.__BuildControlRestoreMobileLogoButton
        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As Global.System.Web.UI.LiteralControl
        __ctrl33 = Me.__BuildControl__control379
        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Global.Telerik.Web.UI.RadAsyncUpload
        __ctrl34 = Me.__BuildControlAsyncUpload3
        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As Global.System.Web.UI.LiteralControl
        __ctrl35 = Me.__BuildControl__control381
        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As Global.Telerik.Web.UI.RadAjaxPanel
        ' The base color panel is placed before the background color panel, so the two palette
        ' choosers appear in that order inside the tab.
        __ctrl36 = Me.__BuildControlBaseColorPalettePanel
        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As Global.System.Web.UI.LiteralControl
        __ctrl37 = Me.__BuildControl__control406
        __parser.AddParsedSubObject(__ctrl37)

        Dim __ctrl38 As Global.System.Web.UI.WebControls.Image
        __ctrl38 = Me.__BuildControlImage11
        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As Global.System.Web.UI.LiteralControl
        __ctrl39 = Me.__BuildControl__control407
        __parser.AddParsedSubObject(__ctrl39)

        Dim __ctrl40 As Global.Telerik.Web.UI.RadAjaxPanel
        ' The background palette panel built above goes here. Its closing markup is added next, as
        ' the cell-closing literal and then the note.
        __ctrl40 = Me.__BuildControlBackgroundColorPalettePanel
        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As Global.System.Web.UI.LiteralControl
        __ctrl41 = Me.__BuildControl__control432
        __parser.AddParsedSubObject(__ctrl41)

        Dim __ctrl42 As Global.System.Web.UI.WebControls.Image
        __ctrl42 = Me.__BuildControlImage10
        __parser.AddParsedSubObject(__ctrl42)

        Dim __ctrl43 As Global.System.Web.UI.LiteralControl
        ' The note literal is the last child because it closes the tables, fieldset and div that
        ' hold the whole tab's content.
        __ctrl43 = Me.__BuildControl__control433
        __parser.AddParsedSubObject(__ctrl43)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 90977, 16795, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Static markup carrying two HTML comments that mark the end of the branding section and the
    ''' start of the update check section. They are sent to the browser unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control434() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                <!-- End of Branding Tab -->" & vbCrLf & vbCrLf & _
            "                <!-- Beginning of Check For Updates Tab -->" & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107772, 127, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Static instructions for the update check section. They tell the user to save the chosen
    ''' options and where new builds will be shown, then lead into the interval caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control435() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
            "                    <div style=""padding: 10px;"">" & vbCrLf & _
            "                    <br />" & vbCrLf & _
            "                    To check for new builds of Passwordstate, please select the appropriate options below, then click on the 'Save' button." & vbCrLf & _
            "                    <br /><br />" & vbCrLf & _
            "                    <strong>Note 1:</strong> If new builds are found, they will be displayed at the top of the screen near the Version and Build numbers.<br />" & vbCrLf & _
            "                    <strong>Note 2:</strong>  If you want to manually check for any new builds, you can do this on the screen Administration -> Passwordstate Administration -> Backups and Upgrades." & vbCrLf & _
            "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                    <strong>Check for new builds every:</strong>&nbsp;<br />" & vbCrLf & _
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107957, 749, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' The Value strings of the interval items are whole day counts. This first item uses "0" to
    ''' mean that no check is made.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control437() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do not check for new builds"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108883, 72, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Choosing this item gives the value "7", so any page code reading the selected value gets a
    ''' seven-day interval.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control438() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Every 7 Days"
        __ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108985, 57, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Gives the value "14". Like every interval item, its Value matches the number in its Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control439() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Every 14 Days"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109072, 59, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' The longest interval offered is thirty days, given as the value "30".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control440() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Every 30 Days"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109161, 59, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the four interval items in increasing order: 0, 7, 14 and 30. The dropdown shows them
    ''' in this order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control436(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control437
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control438
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control439
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control440
        __ctrl.Add(__ctrl4)

    End Sub

    ''' <summary>
    ''' Creates the interval combo box, stores it in CheckForNewUpdates, and loads its four items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckForNewUpdates() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        ' The field is assigned first so page code that reads or sets the saved interval works
        ' with the rendered instance.
        Me.CheckForNewUpdates = New Global.Telerik.Web.UI.RadComboBox
        __ctrl = Me.CheckForNewUpdates
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckForNewUpdates"
        __ctrl.Skin = "Metro"
        ' Slightly wider than the palette combo boxes (225 instead of 200 pixels), which leaves
        ' room for the longest label, "Do not check for new builds".
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The padding is written as a raw style attribute through IAttributeAccessor, so the
        ' inline CSS goes into the rendered markup without using a typed property.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")

        ' Unlike the palette combo box, AutoPostBack is not set here, so a new interval reaches
        ' the server only when some other control submits the form.
        Me.__BuildControl__control436(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108706, 592, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Static markup that adds spacing and the bold caption for choosing who sees new build alerts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control441() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                    <strong>Show new build alerts to:</strong>&nbsp;" & vbCrLf & _
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109298, 130, True})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the first audience option and marks it selected, so "0" is the default when nothing
    ''' else has been chosen. ListItem is not a control, so there is no skin or trace call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control443() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "0"
        __ctrl.Selected = True
        __ctrl.Text = "All Users of Passwordstate"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the second audience option with the value "1". It is left unselected so the default
    ''' stays on the first option.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control444() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "1"
        __ctrl.Text = "Only Security Administrators"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the two audience options in order. A radio list allows only one selection, so the "0"
    ''' option stays the preselected choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control442(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control443
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control444
        __ctrl.Add(__ctrl2)

    End Sub

    ''' <summary>
    ''' Creates the audience radio list, stores it in ShowNewBuildsTo, and lays it out before adding
    ''' its two options.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlShowNewBuildsTo() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        Me.ShowNewBuildsTo = New Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = Me.ShowNewBuildsTo
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowNewBuildsTo"
        ' Horizontal layout puts the two radio buttons side by side on one line instead of
        ' stacking them.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The options are added after the layout is set, and they go into this list's own Items
        ' collection.
        Me.__BuildControl__control442(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109428, 330, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Static markup that adds spacing and closes the div that wraps the update check section.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control445() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            "                    <br /><br />" & vbCrLf & _
            "                 </div>" & vbCrLf & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109758, 79, True})
        Return __ctrl

    End Function

End Class
End Namespace
