' Builds part of the server control tree for a system settings page: a hidden panel with three
' pairs of length and "Hide in" text boxes, the Password Options page view that gathers dozens of
' child controls, and the opening controls of the password reset section. Each builder method
' creates one control, stores input controls in a page field, sets their properties and returns
' the control. Parent builders call their child builders first, then pass the results to
' IParserAccessor.AddParsedSubObject in a fixed sequence, and that sequence is the render order.
' Many literal fragments are valid HTML only when joined in that order, because a tag opened in
' one literal is closed in a later one. Radio lists get their Yes/No items from small helper subs
' that fill the list's Items collection.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control972 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control972() As Global.System.Web.UI.LiteralControl
        ' Returns the opening markup for the length panel. This is a three-column table with a
        ' header row labelled Length 1 to 3, followed by the first data cell and a floated <=
        ' label.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' The fragment ends inside an open td and div chain. __BuildControl__control974 closes it
        ' after LengthValue1 and HideIn1 render, so these pieces must stay in that order among
        ' HP_Length's children.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 1</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 2</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 3</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"">" & vbCrLf & "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf & "                                        ")

        ' In this file, every literal passes True as the last array element to
        ' __PageInspector_SetTraceData, and every text box, list and container passes False. The
        ' other values are fixed for each control.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194675, 741, True})

        Return ctrl
    End Function

    '''<summary>
    '''LengthValue1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLengthValue1() As Global.System.Web.UI.WebControls.TextBox
        ' Creates the first length text box and assigns it to the LengthValue1 field before
        ' setting any property. Page code that reads LengthValue1 after the tree is built gets
        ' this same instance.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.LengthValue1 = ctrl
        ' Applies the page's style sheet theme skin first. ID, MaxLength, Width and Height are
        ' assigned afterwards, so these explicit values override any skin values for the same
        ' properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LengthValue1"
        ' MaxLength 100 renders as the maxlength attribute. The browser applies the limit while
        ' typing; this control does not apply it to the posted value.
        ctrl.MaxLength = 100
        ' A Unit of 50.0 in Pixel renders as width 50px. Together with the 17px height below,
        ' every length box and Hide in box in the table gets the same small size.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(17.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ' Unlike the literals, text boxes pass False as the last array element. This call comes
        ' after all properties are set and just before the control is returned.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195416, 103, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control973 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control973() As Global.System.Web.UI.LiteralControl
        ' Renders a line break and opens a padded div that holds the text "Hide in ". The div
        ' stays open so HideIn1, which follows, appears inside it next to the label.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195519, 175, True})

        Return ctrl
    End Function

    '''<summary>
    '''HideIn1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideIn1() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the HideIn1 box with the same 100-character browser limit and 50 by 17 pixel size
        ' as LengthValue1. This keeps the value and its Hide in companion aligned in the first
        ' column.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.HideIn1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideIn1"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(17.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195694, 98, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control974 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control974() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the Hide in div and the first cell, then opens the second cell with the same
        ' floated <= label. This literal is the seam between columns one and two, so it must stay
        ' between HideIn1 and LengthValue2.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td valign=""top"">" & vbCrLf & "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195792, 323, True})

        Return ctrl
    End Function

    '''<summary>
    '''LengthValue2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLengthValue2() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the second column's length box, identical to LengthValue1 except for its ID and
        ' field. Any change to size or limit must be repeated in all three length builders to keep
        ' the columns aligned.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.LengthValue2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LengthValue2"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(17.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196115, 103, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control975 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control975() As Global.System.Web.UI.LiteralControl
        ' Renders the same markup as __BuildControl__control973 and opens the Hide in div for the
        ' second column. Each column builds its own literal instance, because a control is added
        ' to only one parent here.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196218, 175, True})

        Return ctrl
    End Function

    '''<summary>
    '''HideIn2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideIn2() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the Hide in box for column two. It is placed inside the div opened by
        ' __BuildControl__control975 and closed by __BuildControl__control976.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.HideIn2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideIn2"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(17.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196393, 98, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control976 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control976() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Forms the seam between columns two and three. Unlike the two earlier cell openers, its
        ' floated label text is >=, so the third length value shows the opposite comparison sign
        ' from the first two.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td valign=""top"">" & vbCrLf & "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;"">>=</div>" & vbCrLf & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196491, 323, True})

        Return ctrl
    End Function

    '''<summary>
    '''LengthValue3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLengthValue3() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the third length box and stores it in LengthValue3. Together with LengthValue1
        ' and LengthValue2, it completes the row of three length inputs across the table.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.LengthValue3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LengthValue3"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(17.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196814, 103, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control977 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control977() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Opens the Hide in div for the third column; this is the last of three identical Hide in
        ' literals.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196917, 175, True})

        Return ctrl
    End Function

    '''<summary>
    '''HideIn3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideIn3() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the last text box in the table. Its div is closed by the next sibling,
        ' __BuildControl__control978.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.HideIn3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideIn3"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(17.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197092, 98, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control978 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control978() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the third column's div and cell, the data row, and the table opened by
        ' __BuildControl__control972. Without it, the open tags would run into the markup that
        ' follows HP_Length.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197190, 194, True})

        Return ctrl
    End Function

    '''<summary>
    '''HP_Length control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHP_Length() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the div container for the length table and assembles its thirteen children. Seven
        ' literal fragments alternate with six text boxes, column by column: a length box, then
        ' its Hide in box.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' An HtmlGenericControl with tag div renders as a plain div element and is reachable from
        ' page code through the HP_Length field.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.HP_Length = ctrl
        ctrl.ID = "HP_Length"
        ' Sets the raw style attribute. With display: none, the whole table is hidden when first
        ' output, and it shows only if that style is changed later, either through Attributes on
        ' the server or in the browser.
        ctrl.Attributes("style") = "padding-top: 5px; padding-left: 7px; display: none;"
        ' All children are built before any is attached. Build order and attachment order match
        ' here, but only the AddParsedSubObject order decides the rendered sequence.
        Dim tmp1 As Global.System.Web.UI.LiteralControl
        tmp1 = Me.__BuildControl__control972()
        Dim tmp2 As Global.System.Web.UI.WebControls.TextBox
        tmp2 = Me.__BuildControlLengthValue1()
        Dim tmp3 As Global.System.Web.UI.LiteralControl
        tmp3 = Me.__BuildControl__control973()
        Dim tmp4 As Global.System.Web.UI.WebControls.TextBox
        tmp4 = Me.__BuildControlHideIn1()
        Dim tmp5 As Global.System.Web.UI.LiteralControl
        tmp5 = Me.__BuildControl__control974()
        Dim tmp6 As Global.System.Web.UI.WebControls.TextBox
        tmp6 = Me.__BuildControlLengthValue2()
        Dim tmp7 As Global.System.Web.UI.LiteralControl
        tmp7 = Me.__BuildControl__control975()
        Dim tmp8 As Global.System.Web.UI.WebControls.TextBox
        tmp8 = Me.__BuildControlHideIn2()
        Dim tmp9 As Global.System.Web.UI.LiteralControl
        tmp9 = Me.__BuildControl__control976()
        Dim tmp10 As Global.System.Web.UI.WebControls.TextBox
        tmp10 = Me.__BuildControlLengthValue3()
        Dim tmp11 As Global.System.Web.UI.LiteralControl
        tmp11 = Me.__BuildControl__control977()
        Dim tmp12 As Global.System.Web.UI.WebControls.TextBox
        tmp12 = Me.__BuildControlHideIn3()
        Dim tmp13 As Global.System.Web.UI.LiteralControl
        tmp13 = Me.__BuildControl__control978()
        Dim parser As Global.System.Web.UI.IParserAccessor
        ' The div is used through IParserAccessor, so children are added the same way the page
        ' parser adds markup content. For a plain control, this appends each child to its Controls
        ' collection.
        parser = ctrl

        ' Attachment order is render order. Literal 972 opens the table, each text box lands in
        ' the cell or div the previous literal left open, and literal 978 closes everything, so
        ' moving any of these calls breaks the HTML nesting.
        parser.AddParsedSubObject(tmp1)
        parser.AddParsedSubObject(tmp2)
        parser.AddParsedSubObject(tmp3)
        parser.AddParsedSubObject(tmp4)
        parser.AddParsedSubObject(tmp5)
        parser.AddParsedSubObject(tmp6)
        parser.AddParsedSubObject(tmp7)
        parser.AddParsedSubObject(tmp8)
        parser.AddParsedSubObject(tmp9)
        parser.AddParsedSubObject(tmp10)
        parser.AddParsedSubObject(tmp11)
        parser.AddParsedSubObject(tmp12)
        parser.AddParsedSubObject(tmp13)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194580, 2810, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control979 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control979() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes one div after the HP_Length panel and adds blank spacing. It is the last child of
        ' the Password Options page view.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                 ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197390, 49, True})

        Return ctrl
    End Function

    '''<summary>
    '''PasswordOptionsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordOptionsPage() As Global.Telerik.Web.UI.RadPageView
        ' Builds the RadPageView for the Password Options tab and fills it with 41 children.
        ' Literal fragments alternate with images, radio and check box lists, combo boxes, text
        ' boxes and the three HP_ panels.
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView()
        ' The field is set before any child builder runs, so PasswordOptionsPage already refers to
        ' this view while its children are being created.
        Me.PasswordOptionsPage = ctrl
        ' The skin is applied before the ID is set, as with the other skinned controls. The page
        ' view gets no other explicit properties here.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordOptionsPage"
        ' Odd-numbered temporaries are literal markup and even-numbered ones are controls. Every
        ' control therefore sits between two literals that carry its label and surrounding tags.
        Dim tmp1 As Global.System.Web.UI.LiteralControl
        tmp1 = Me.__BuildControl__control903()
        Dim tmp2 As Global.System.Web.UI.WebControls.Image
        tmp2 = Me.__BuildControlImage7()
        Dim tmp3 As Global.System.Web.UI.LiteralControl
        tmp3 = Me.__BuildControl__control904()
        Dim tmp4 As Global.System.Web.UI.WebControls.RadioButtonList
        tmp4 = Me.__BuildControlSyncLinkedPasswordDeleteStatus()
        Dim tmp5 As Global.System.Web.UI.LiteralControl
        tmp5 = Me.__BuildControl__control908()
        Dim tmp6 As Global.System.Web.UI.WebControls.RadioButtonList
        tmp6 = Me.__BuildControlShowSelfDestructPassword()
        Dim tmp7 As Global.System.Web.UI.LiteralControl
        tmp7 = Me.__BuildControl__control912()
        Dim tmp8 As Global.System.Web.UI.WebControls.CheckBoxList
        tmp8 = Me.__BuildControlEnableCompareScreen()
        Dim tmp9 As Global.System.Web.UI.LiteralControl
        tmp9 = Me.__BuildControl__control917()
        Dim tmp10 As Global.System.Web.UI.WebControls.RadioButtonList
        tmp10 = Me.__BuildControlCompareScreenPasswordVisibility()
        Dim tmp11 As Global.System.Web.UI.LiteralControl
        tmp11 = Me.__BuildControl__control922()
        Dim tmp12 As Global.System.Web.UI.WebControls.RadioButtonList
        tmp12 = Me.__BuildControlPreventPersonalGenerator()
        Dim tmp13 As Global.System.Web.UI.LiteralControl
        tmp13 = Me.__BuildControl__control926()
        Dim tmp14 As Global.Telerik.Web.UI.RadComboBox
        tmp14 = Me.__BuildControlDefaultPasswordGenerator()
        Dim tmp15 As Global.System.Web.UI.LiteralControl
        tmp15 = Me.__BuildControl__control927()
        Dim tmp16 As Global.System.Web.UI.WebControls.RadioButtonList
        tmp16 = Me.__BuildControlPreventGeneratorChange()
        Dim tmp17 As Global.System.Web.UI.LiteralControl
        tmp17 = Me.__BuildControl__control931()
        Dim tmp18 As Global.Telerik.Web.UI.RadComboBox
        tmp18 = Me.__BuildControlBadPasswordStrengthIndicator()
        Dim tmp19 As Global.System.Web.UI.LiteralControl
        tmp19 = Me.__BuildControl__control939()
        Dim tmp20 As Global.System.Web.UI.WebControls.Image
        tmp20 = Me.__BuildControlImage3()
        Dim tmp21 As Global.System.Web.UI.LiteralControl
        tmp21 = Me.__BuildControl__control940()
        Dim tmp22 As Global.System.Web.UI.WebControls.TextBox
        tmp22 = Me.__BuildControlAutoClearClipboard()
        Dim tmp23 As Global.System.Web.UI.LiteralControl
        tmp23 = Me.__BuildControl__control941()
        Dim tmp24 As Global.System.Web.UI.WebControls.TextBox
        tmp24 = Me.__BuildControlPasswordMaskingLength()
        Dim tmp25 As Global.System.Web.UI.LiteralControl
        tmp25 = Me.__BuildControl__control942()
        Dim tmp26 As Global.System.Web.UI.WebControls.CheckBoxList
        tmp26 = Me.__BuildControlHideFieldsRequestAccess()
        Dim tmp27 As Global.System.Web.UI.LiteralControl
        tmp27 = Me.__BuildControl__control947()
        Dim tmp28 As Global.System.Web.UI.WebControls.Image
        tmp28 = Me.__BuildControlImage5()
        Dim tmp29 As Global.System.Web.UI.LiteralControl
        tmp29 = Me.__BuildControl__control948()
        Dim tmp30 As Global.System.Web.UI.WebControls.RadioButtonList
        tmp30 = Me.__BuildControlGuestCanCreatePasswords()
        Dim tmp31 As Global.System.Web.UI.LiteralControl
        tmp31 = Me.__BuildControl__control952()
        Dim tmp32 As Global.System.Web.UI.WebControls.RadioButtonList
        tmp32 = Me.__BuildControlViewCanCreatePasswords()
        Dim tmp33 As Global.System.Web.UI.LiteralControl
        tmp33 = Me.__BuildControl__control956()
        Dim tmp34 As Global.System.Web.UI.WebControls.RadioButtonList
        tmp34 = Me.__BuildControlHidePasswordsRadioButton()
        Dim tmp35 As Global.System.Web.UI.LiteralControl
        tmp35 = Me.__BuildControl__control961()
        Dim tmp36 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        tmp36 = Me.__BuildControlHP_SetTime()
        Dim tmp37 As Global.System.Web.UI.LiteralControl
        tmp37 = Me.__BuildControl__control964()
        Dim tmp38 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        tmp38 = Me.__BuildControlHP_Complexity()
        Dim tmp39 As Global.System.Web.UI.LiteralControl
        tmp39 = Me.__BuildControl__control971()
        Dim tmp40 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' HP_Length is built as the 40th child, after HP_SetTime and HP_Complexity, which places
        ' the hidden length table at that point in the tab's markup. Building it also sets the
        ' LengthValue and HideIn fields.
        tmp40 = Me.__BuildControlHP_Length()
        Dim tmp41 As Global.System.Web.UI.LiteralControl
        tmp41 = Me.__BuildControl__control979()
        Dim parser As Global.System.Web.UI.IParserAccessor
        ' Children are attached through IParserAccessor in the order they were built. The page
        ' view renders them in this sequence, and the literal fragments depend on it for valid
        ' nesting.
        parser = ctrl

        parser.AddParsedSubObject(tmp1)
        parser.AddParsedSubObject(tmp2)
        parser.AddParsedSubObject(tmp3)
        parser.AddParsedSubObject(tmp4)
        parser.AddParsedSubObject(tmp5)
        parser.AddParsedSubObject(tmp6)
        parser.AddParsedSubObject(tmp7)
        parser.AddParsedSubObject(tmp8)
        parser.AddParsedSubObject(tmp9)
        parser.AddParsedSubObject(tmp10)
        parser.AddParsedSubObject(tmp11)
        parser.AddParsedSubObject(tmp12)
        parser.AddParsedSubObject(tmp13)
        parser.AddParsedSubObject(tmp14)
        parser.AddParsedSubObject(tmp15)
        parser.AddParsedSubObject(tmp16)
        parser.AddParsedSubObject(tmp17)
        parser.AddParsedSubObject(tmp18)
        parser.AddParsedSubObject(tmp19)
        parser.AddParsedSubObject(tmp20)
        parser.AddParsedSubObject(tmp21)
        parser.AddParsedSubObject(tmp22)
        parser.AddParsedSubObject(tmp23)
        parser.AddParsedSubObject(tmp24)
        parser.AddParsedSubObject(tmp25)
        parser.AddParsedSubObject(tmp26)
        parser.AddParsedSubObject(tmp27)
        parser.AddParsedSubObject(tmp28)
        parser.AddParsedSubObject(tmp29)
        parser.AddParsedSubObject(tmp30)
        parser.AddParsedSubObject(tmp31)
        parser.AddParsedSubObject(tmp32)
        parser.AddParsedSubObject(tmp33)
        parser.AddParsedSubObject(tmp34)
        parser.AddParsedSubObject(tmp35)
        parser.AddParsedSubObject(tmp36)
        parser.AddParsedSubObject(tmp37)
        parser.AddParsedSubObject(tmp38)
        parser.AddParsedSubObject(tmp39)
        parser.AddParsedSubObject(tmp40)
        parser.AddParsedSubObject(tmp41)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 183287, 14174, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control980 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control980() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Emits two HTML comments marking the end of the Password Options tab and the start of the
        ' Password Reset Options tab. A LiteralControl writes its text unchanged, so these
        ' comments appear in the page source sent to the browser.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Password Options Tab -->" & vbCrLf & "                " & vbCrLf & "                 <!-- Beginning of Password Reset Options Tab -->" & vbCrLf & "                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197461, 157, True})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control981 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control981() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Renders the opening markup for the password reset section: a padded div with
        ' introductory text, then an Active Directory Accounts fieldset. Its inner div and bold
        ' question stay open for the ValidateADPasswordsInSync radio list that follows.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    Please specify appropriate settings for resetting passwords in Active Directory, and also who is allowed to check/uncheck the 'Password Reset' option for Password Lists." & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Active Directory Accounts</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                            Specify various settings below for updating Active Directory passwords, and Password Reset Tasks." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>When resetting passwords for Active Directory accounts, validate the passwords match before allowing a password to be changed:</strong>&nbsp;<br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197677, 892, True})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control983 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control983() As Global.System.Web.UI.WebControls.ListItem
        ' Builds the first item for ValidateADPasswordsInSync, with value True shown as Yes and
        ' marked Selected. On a first render, the list shows Yes chosen unless page code changes
        ' the selection.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Selected = True
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control984 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control984() As Global.System.Web.UI.WebControls.ListItem
        ' Builds the second item, with value False shown as No and not selected. The strings True
        ' and False are what the list reports as its selected value, not the labels.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control982 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control982(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Fills the given item collection with Yes, then No, which sets their indexes to 0 and 1
        ' and their left-to-right order. Items are appended, so a collection that already had
        ' entries would keep them ahead of these two.
        Dim tmp1 As Global.System.Web.UI.WebControls.ListItem
        tmp1 = Me.__BuildControl__control983()
        __ctrl.Add(tmp1)
        Dim tmp2 As Global.System.Web.UI.WebControls.ListItem
        tmp2 = Me.__BuildControl__control984()
        __ctrl.Add(tmp2)
    End Sub

    '''<summary>
    '''ValidateADPasswordsInSync control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlValidateADPasswordsInSync() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the radio list for the question in the preceding literal and stores it in
        ' ValidateADPasswordsInSync. The Items collection is passed to __BuildControl__control982,
        ' so the Yes/No items go straight into this list.
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ValidateADPasswordsInSync = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidateADPasswordsInSync"
        ' Horizontal repeat places Yes and No side by side on one line under the question.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control982(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 198569, 322, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control985 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control985() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Renders a line break, then the bold question for the AllowADActions list, left open just
        ' before the list renders.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                            <strong>Enable the Password List setting of 'Show Active Directory Actions for Passwords which are enabled for Reset':</strong>&nbsp;<br />" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 198891, 239, True})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control987 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control987() As Global.System.Web.UI.WebControls.ListItem
        ' Builds a Yes/True item as its own instance for AllowADActions and preselects it, like
        ' the Yes item of the previous list.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Selected = True
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control988 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control988() As Global.System.Web.UI.WebControls.ListItem
        ' Builds the No/False item for AllowADActions, not selected, so Yes stays the only initial
        ' selection.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control986 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control986(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Fills the AllowADActions items with Yes at index 0 and No at index 1. This matches the
        ' order used for ValidateADPasswordsInSync, so both lists read the same way.
        Dim tmp1 As Global.System.Web.UI.WebControls.ListItem
        tmp1 = Me.__BuildControl__control987()
        __ctrl.Add(tmp1)
        Dim tmp2 As Global.System.Web.UI.WebControls.ListItem
        tmp2 = Me.__BuildControl__control988()
        __ctrl.Add(tmp2)
    End Sub

    '''<summary>
    '''AllowADActions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowADActions() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the AllowADActions radio list with the same horizontal layout and Yes/No items as
        ' ValidateADPasswordsInSync, with Yes as the initial selection.
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AllowADActions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowADActions"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control986(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 199130, 311, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control989 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control989() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Renders the bold question asking how long to wait after an Active Directory password
        ' update before starting dependent reset tasks. The DelayPasswordResetTasks box follows
        ' directly.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                                 " & vbCrLf & "                                  <strong>After an Active Directory account password is updated, wait for the following time period before starting any associated Password Reset Tasks (Dependencies):</strong>" & vbCrLf & "                                 <br />" & vbCrLf & "                                 ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 199441, 359, True})

        Return ctrl
    End Function

    '''<summary>
    '''DelayPasswordResetTasks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDelayPasswordResetTasks() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the delay text box, 100 pixels wide with the default height and a 100-character
        ' browser limit. The literal that follows labels the value in seconds, so an entry of 30
        ' reads as a 30-second wait. The box itself accepts any text.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.DelayPasswordResetTasks = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DelayPasswordResetTasks"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 199800, 101, False})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control990 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control990() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Starts with the seconds label for the delay box, then closes the Active Directory
        ' fieldset. It opens a Miscellaneous Settings fieldset whose question about which Password
        ' List types may perform resets stays open for the choices that follow.
        ctrl = New Global.System.Web.UI.LiteralControl(" second(s)" & vbCrLf & "                                 <br />                               " & vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Miscellaneous Settings</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                                 <strong>Select which types of Password Lists are allowed to be configured to perform Password Resets:</strong>" & vbCrLf & "                                <br />" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 199901, 607, True})

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control992 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control992() As Global.System.Web.UI.WebControls.ListItem
        ' Builds a choice with value True labelled Shared Password Lists, not preselected. Code
        ' reading this choice sees the string True, not the label text.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Shared Password Lists"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control993 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control993() As Global.System.Web.UI.WebControls.ListItem
        ' Builds a choice with value False labelled Private Password Lists, also not preselected.
        ' With the previous item, the shared choice maps to True and the private one to False.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "Private Password Lists"
        Return ctrl
    End Function

End Class
End Namespace
