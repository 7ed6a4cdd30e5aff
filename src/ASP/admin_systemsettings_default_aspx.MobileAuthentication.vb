' Builds the mobile-access settings tab of the system settings admin page as a tree of server
' controls. MobileAccessPage creates a RadPageView and appends children in a fixed order,
' alternating label markup with input controls. Each input builder creates its control, stores it
' in a page field, styles it and, for dropdowns, fills the item list through a helper that calls
' one item builder per entry. AddParsedSubObject order is the on-screen order and Add order is the
' dropdown order, so moving a call moves the element. Choices come back as strings: numeric codes
' for the authentication mode, stylesheet file names for the theme, and digit strings for PIN
' length.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control630 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control630() As Telerik.Web.UI.RadComboBoxItem
        ' Creates one entry of the authentication mode dropdown. Text is only the visible label,
        ' while Value "12" is the string that SelectedValue returns. Editing Text relabels the
        ' choice without changing what is read back; editing Value changes the stored code.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ' ApplyStyleSheetSkin runs before any property is assigned, so Text and Value set below
        ' take precedence over anything a stylesheet theme skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AD and AuthAnvil Authentication"
        ctrl.Value = "12"
        ' The item reaches the page inspector hook fully configured but still unattached;
        ' __BuildControl__control616 adds it to the dropdown's collection.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 142916, 77, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control631 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control631() As Telerik.Web.UI.RadComboBoxItem
        ' Same pattern as the previous entry, with Value "13". Values have to stay distinct across
        ' the list, since two entries sharing a value could not be told apart through
        ' SelectedValue.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AD and Google Authenticator"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143023, 73, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control632 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control632() As Telerik.Web.UI.RadComboBoxItem
        ' Value "14". The item is created fresh on every call and has no parent, so calling the
        ' builder twice yields two separate entries rather than one shared one.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AD and Duo Push Authentication"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143126, 76, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control633 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control633() As Telerik.Web.UI.RadComboBoxItem
        ' Value "15". Only Value identifies the mode to code that reads the selection; the label
        ' text can change freely.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AD and SafeNet Authentication"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143232, 75, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control634 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control634() As Telerik.Web.UI.RadComboBoxItem
        ' Value "16". The builder depends on no state, so its position in the list is decided
        ' entirely by where __BuildControl__control616 calls it.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AD and One-Time Password"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143337, 70, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control635 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control635() As Telerik.Web.UI.RadComboBoxItem
        ' Value "17". This entry continues the consecutive run of codes that starts at "12" in
        ' __BuildControl__control630.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AD and RADIUS Authentication"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143437, 74, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control636 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control636() As Telerik.Web.UI.RadComboBoxItem
        ' Value "18" closes the consecutive run from "12". The next entry breaks the pattern.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AD and SecurID Authentication"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143541, 75, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control637 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control637() As Telerik.Web.UI.RadComboBoxItem
        ' The value jumps from "18" to "20" here, so an entry's position cannot be turned into its
        ' code by arithmetic. For example, the eighth item of this run is "20", while 12 + 7 would
        ' give 19. Code must compare against the Value string.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "SAML2 Authentication"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143646, 66, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control616 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control616(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' Fills the authentication dropdown's collection by calling builders 617 through 637 in
        ' ascending order, 21 entries in all. The collection keeps insertion order, so the first
        ' Add is the top entry and the last Add is the bottom one.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control617

        __ctrl.Add(__ctrl1)

        ' Each of the locals __ctrl2 to __ctrl9 is used twice. Every one is passed to Add before
        ' it is reassigned, so reusing a variable never drops or duplicates an item.
        Dim __ctrl2, __ctrl3, __ctrl4, __ctrl5, __ctrl6, __ctrl7, __ctrl8, __ctrl9, __ctrl10, __ctrl11 As Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control618

        __ctrl.Add(__ctrl2)

        ' __ctrl12 and __ctrl13 are declared here but only assigned for the last two entries,
        ' built by 636 and 637.
        Dim __ctrl12, __ctrl13 As Telerik.Web.UI.RadComboBoxItem

        __ctrl3 = Me.__BuildControl__control619

        __ctrl.Add(__ctrl3)

        __ctrl4 = Me.__BuildControl__control620

        __ctrl.Add(__ctrl4)

        __ctrl5 = Me.__BuildControl__control621

        __ctrl.Add(__ctrl5)

        __ctrl6 = Me.__BuildControl__control622

        __ctrl.Add(__ctrl6)

        __ctrl7 = Me.__BuildControl__control623

        __ctrl.Add(__ctrl7)

        __ctrl8 = Me.__BuildControl__control624

        __ctrl.Add(__ctrl8)

        __ctrl9 = Me.__BuildControl__control625

        __ctrl.Add(__ctrl9)

        ' The second pass over __ctrl2 starts here with builder 626. The item __ctrl2 held before
        ' is already in the collection, so overwriting the local does not affect it.
        __ctrl2 = Me.__BuildControl__control626

        __ctrl.Add(__ctrl2)

        __ctrl3 = Me.__BuildControl__control627

        __ctrl.Add(__ctrl3)

        __ctrl4 = Me.__BuildControl__control628

        __ctrl.Add(__ctrl4)

        __ctrl5 = Me.__BuildControl__control629

        __ctrl.Add(__ctrl5)

        ' The entry with Value "12" is added after every item from 617 to 629, which puts the
        ' entries built in 630 to 637 at the tail of the list.
        __ctrl6 = Me.__BuildControl__control630

        __ctrl.Add(__ctrl6)

        __ctrl7 = Me.__BuildControl__control631

        __ctrl.Add(__ctrl7)

        __ctrl8 = Me.__BuildControl__control632

        __ctrl.Add(__ctrl8)

        __ctrl9 = Me.__BuildControl__control633

        __ctrl.Add(__ctrl9)

        ' __ctrl10 and __ctrl11 get their only assignment here, because the first pass used locals
        ' only up to __ctrl9.
        __ctrl10 = Me.__BuildControl__control634

        __ctrl.Add(__ctrl10)

        __ctrl11 = Me.__BuildControl__control635

        __ctrl.Add(__ctrl11)

        __ctrl12 = Me.__BuildControl__control636

        __ctrl.Add(__ctrl12)

        ' This final Add places the Value "20" entry last in the dropdown. A new mode added after
        ' this line would appear below it.
        __ctrl13 = Me.__BuildControl__control637

        __ctrl.Add(__ctrl13)
    End Sub

    '''<summary>
    '''__BuildControlMobileAuthenticationOption control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMobileAuthenticationOption() As Telerik.Web.UI.RadComboBox
        ' Creates the authentication mode dropdown and stores it in MobileAuthenticationOption
        ' straight away, so page code reading that field gets this same instance, including the
        ' items added below.
        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox()
        Me.MobileAuthenticationOption = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAuthenticationOption"
        ctrl.Skin = "Metro"
        ' A postback raised by this combo does not run the page's validators.
        ctrl.CausesValidation = false
        ctrl.Width = New System.Web.UI.WebControls.Unit(330.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxHeight caps the open drop-down list at 300 pixels. With 21 entries the list scrolls
        ' instead of growing down the page.
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Going through IAttributeAccessor writes a raw style attribute onto the rendered element,
        ' separate from the typed Width and MaxHeight properties set above.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' The live Items collection is passed by reference, so the helper appends entries directly
        ' to this combo. This happens after the skin and properties are applied.
        Me.__BuildControl__control616(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 141407, 2383, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control638 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control638() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Label markup that sits between the authentication dropdown and the theme dropdown. The
        ' ChrW(13) & ChrW(10) pairs only break lines in the HTML source; the three br tags create
        ' the visible gap.
        ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                         <br /><br /><br />" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <strong>Please select the T" &
            "heme you would like to use with the Mobile Client:</strong>&nbsp;<br />" & ChrW(13) & ChrW(10) & "                        ")
        ' Literal builders pass True as the last argument to the page inspector hook, whereas the
        ' control and item builders pass False.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143790, 195, True)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control640 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control640() As Telerik.Web.UI.RadComboBoxItem
        ' Theme entries use a short label as Text and a minified stylesheet file name as Value.
        ' Reading SelectedValue therefore gives the file name string, not the label.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Fiori"
        ctrl.Value = "kendo.mobile.fiori.min.css"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 144128, 75, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control641 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control641() As Telerik.Web.UI.RadComboBoxItem
        ' Renaming the label is harmless, but changing Value changes the file name string that
        ' gets stored for the theme.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Flat"
        ctrl.Value = "kendo.mobile.flat.min.css"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 144233, 73, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control642 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control642() As Telerik.Web.UI.RadComboBoxItem
        ' Value keeps the same naming pattern as its siblings: a prefix, the lower-case theme
        ' name, and the .min.css suffix.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Material"
        ctrl.Value = "kendo.mobile.material.min.css"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 144364, 81, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control643 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control643() As Telerik.Web.UI.RadComboBoxItem
        ' This entry follows the same pattern; Text and Value must be changed together if the
        ' theme is renamed.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Nova"
        ctrl.Value = "kendo.mobile.nova.min.css"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 144519, 73, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control644 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control644() As Telerik.Web.UI.RadComboBoxItem
        ' Last theme entry. The Value keeps the lower-case name even though the label mixes
        ' letters and digits.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Office365"
        ctrl.Value = "kendo.mobile.office365.min.css"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 144666, 83, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control639 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control639(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' Adds the five theme entries in builder order 640 to 644, which is also alphabetical
        ' order by label.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control640

        __ctrl.Add(__ctrl1)

        ' The remaining four locals are each assigned once and added immediately, so there is no
        ' reuse here.
        Dim __ctrl2, __ctrl3, __ctrl4, __ctrl5 As Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control641

        __ctrl.Add(__ctrl2)

        __ctrl3 = Me.__BuildControl__control642

        __ctrl.Add(__ctrl3)

        __ctrl4 = Me.__BuildControl__control643

        __ctrl.Add(__ctrl4)

        __ctrl5 = Me.__BuildControl__control644

        __ctrl.Add(__ctrl5)
    End Sub

    '''<summary>
    '''__BuildControlMobileTheme control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMobileTheme() As Telerik.Web.UI.RadComboBox
        ' Creates the theme dropdown and records it in MobileTheme. Unlike the authentication
        ' combo, it sets neither CausesValidation nor MaxHeight, so both keep their defaults; five
        ' entries fit without capping the list.
        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox()
        Me.MobileTheme = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileTheme"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(330.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Theme entries are appended after Skin and Width have been set, in the same order as in
        ' the authentication combo.
        Me.__BuildControl__control639(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 143985, 886, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control645 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control645() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Label markup for the PIN length dropdown, placed after the theme dropdown.
        ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <br /><br /><br />" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <strong>The Mob" &
            "ile Access Pin Number for user authentication must be a minimum length of:</strong>&nbsp;<br />" & ChrW(13) & ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 144871, 202, True)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control647 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control647() As Telerik.Web.UI.RadComboBoxItem
        ' PIN length entries use identical Text and Value strings, so a selected value of "4"
        ' parses directly to a minimum length of 4.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "4"
        ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145229, 46, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control648 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control648() As Telerik.Web.UI.RadComboBoxItem
        ' Value "5", again with Text identical to Value.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "5"
        ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145305, 46, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control649 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control649() As Telerik.Web.UI.RadComboBoxItem
        ' Value "6".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "6"
        ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145381, 46, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control650 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control650() As Telerik.Web.UI.RadComboBoxItem
        ' Value "7".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "7"
        ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145457, 46, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control651 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control651() As Telerik.Web.UI.RadComboBoxItem
        ' Value "8".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "8"
        ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145533, 46, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control652 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control652() As Telerik.Web.UI.RadComboBoxItem
        ' Value "9".
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "9"
        ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145609, 46, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control653 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control653() As Telerik.Web.UI.RadComboBoxItem
        ' Value "10" is the only two-digit option and sets the width the combo needs.
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145685, 48, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control646 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control646(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' Adds seven entries in ascending order, giving minimum lengths from 4 to 10 inclusive
        ' with the smallest at the top.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control647

        __ctrl.Add(__ctrl1)

        ' Locals __ctrl2 to __ctrl7 are each assigned once, matching the six entries after the
        ' first.
        Dim __ctrl2, __ctrl3, __ctrl4, __ctrl5, __ctrl6, __ctrl7 As Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control648

        __ctrl.Add(__ctrl2)

        __ctrl3 = Me.__BuildControl__control649

        __ctrl.Add(__ctrl3)

        __ctrl4 = Me.__BuildControl__control650

        __ctrl.Add(__ctrl4)

        __ctrl5 = Me.__BuildControl__control651

        __ctrl.Add(__ctrl5)

        __ctrl6 = Me.__BuildControl__control652

        __ctrl.Add(__ctrl6)

        __ctrl7 = Me.__BuildControl__control653

        __ctrl.Add(__ctrl7)
    End Sub

    '''<summary>
    '''__BuildControlMobileAccessPinCodeLength control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMobileAccessPinCodeLength() As Telerik.Web.UI.RadComboBox
        ' Creates the PIN length dropdown and stores it in MobileAccessPinCodeLength before it is
        ' styled and filled.
        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox()
        Me.MobileAccessPinCodeLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPinCodeLength"
        ctrl.Skin = "Metro"
        ' A 45 pixel width is enough for the widest label, "10".
        ctrl.Width = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control646(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145073, 782, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control654 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control654() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Label for the inactivity timeout box. The unit, minutes, appears only in this text and
        ' is not enforced by the TextBox.
        ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <br /><br /><br />" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <strong>The I" &
            "nactivity Timeout for Mobile Access is (mins):</strong>&nbsp;<br />" & ChrW(13) & ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 145855, 168, True)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlMobileTimeout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMobileTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Stores the box in MobileTimeout, the field page code reads the timeout from.
        Me.MobileTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileTimeout"
        ' MaxLength 100 limits how many characters the browser accepts but does not require
        ' digits. Code reading MobileTimeout.Text therefore has to cope with empty or non-numeric
        ' input.
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(170.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 146023, 92, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control655 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control655() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Label for the failed-login limit, split across several concatenated literals. Only the
        ' markup text matters, not where the pieces are split.
        ctrl = New System.Web.UI.LiteralControl(" " & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <br /><br /><br />" & ChrW(13) & ChrW(10) &
            "                   " & ChrW(13) & ChrW(10) & "                    <strong>Protect against bru" &
            "te force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>&nbsp;" &
            "<br />" & ChrW(13) & ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 146115, 285, True)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlMobileBrutForceAttempts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMobileBrutForceAttempts() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' The field is set before ID is assigned; the field holds the object reference, and the ID
        ' below does not affect that link.
        Me.MobileBrutForceAttempts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' ID sets the name under which the box's text is posted back, so renaming it changes how
        ' posted values are matched to this control.
        ctrl.ID = "MobileBrutForceAttempts"
        ' As with the timeout box, MaxLength only caps the typed length, so the attempt count
        ' arrives as unchecked text.
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(170.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 146400, 101, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control656 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control656() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' This literal closes a div element, so it must stay the last child added to
        ' MobileAccessPage to keep the HTML nesting intact.
        ctrl = New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <br /><br />" & ChrW(13) & ChrW(10) & "                   " &
            " </div>" & ChrW(13) & ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 146501, 82, True)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlMobileAccessPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMobileAccessPage() As Telerik.Web.UI.RadPageView
        ' Builds the whole mobile access tab as a RadPageView and stores it in MobileAccessPage.
        Dim ctrl As Telerik.Web.UI.RadPageView
        ctrl = New Telerik.Web.UI.RadPageView()
        Me.MobileAccessPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPage"
        ' Children are added through IParserAccessor.AddParsedSubObject, the same entry point the
        ' markup parser uses, so each one is appended to the page view in call order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl As System.Web.UI.LiteralControl
        ' The pattern from here on is a label literal followed by an input, repeated seven times,
        ' then a closing literal: fifteen children in total.
        __ctrl = Me.__BuildControl__control607
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As System.Web.UI.WebControls.RadioButtonList
        ' The two radio button lists are added before the three dropdowns and the two text boxes.
        __ctrl1 = Me.__BuildControlMobileAccessEnabled
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control611
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.WebControls.RadioButtonList
        __ctrl3 = Me.__BuildControlMobileAccessPermissionsDefault
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control615
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBox
        ' Each input builder both returns its control and sets its page field, so the child
        ' attached here is the same object that page code later reads through the field.
        __ctrl5 = Me.__BuildControlMobileAuthenticationOption
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control638
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBox
        __ctrl7 = Me.__BuildControlMobileTheme
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control645
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBox
        ' The PIN length dropdown is attached after its label literal from
        ' __BuildControl__control645, keeping each label directly above its input.
        __ctrl9 = Me.__BuildControlMobileAccessPinCodeLength
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control654
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.WebControls.TextBox
        __ctrl11 = Me.__BuildControlMobileTimeout
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control655
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.WebControls.TextBox
        ' The failed-login box is the last input. Only the closing literal follows it.
        __ctrl13 = Me.__BuildControlMobileBrutForceAttempts
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control656
        __parser.AddParsedSubObject(__ctrl14)
        ' The hook call runs after all fifteen children are attached, so it sees the finished page
        ' view.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 139827, 6778, False)
        ' The page view is returned without a parent, so the caller decides where the tab is
        ' placed.
        Return ctrl
    End Function
End Class
End Namespace
