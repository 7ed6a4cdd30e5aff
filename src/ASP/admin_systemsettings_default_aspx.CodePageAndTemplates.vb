' Builds one stretch of the system settings page's control tree: a Telerik RadComboBox filled with
' a long fixed list of items, followed by HTML caption blocks and the check box lists, radio
' button lists and info image that hold the Password List permission and Template copy settings.
' Each top-level builder creates its control and stores it in the matching page field. It then
' applies the page's stylesheet skin, sets ID and properties, and calls a helper that fills the
' Items collection from one function per item. Caption text is returned as LiteralControl blocks,
' which the caller places between the inputs. Each literal, list control and image is passed to
' __PageInspector_SetTraceData before being returned, so callers receive fully configured objects.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the code page drop-down, a 420-pixel-wide RadComboBox with the Metro skin. Its open
    ''' list is capped at 300 pixels, so the long item list scrolls within that height instead of
    ''' stretching the page.
    ''' </summary>
    Private Function __BuildControlCodePage() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' Stores the combo box in the page's CodePage field before any property is set, so page
        ' code that reads CodePage later sees this same instance with its items.
        Me.CodePage = ctrl
        ' Applies skin properties from the page's stylesheet theme first. Every property assigned
        ' after this point in the method overrides the theme value instead of being overwritten by
        ' it.
        ctrl.ApplyStyleSheetSkin(Me)
        ' ID is the control's server identifier and the base of its rendered client id. Markup or
        ' page code that finds this control by ID depends on this exact string.
        ctrl.ID = "CodePage"
        ' Metro selects one of the Telerik built-in skins for the combo box's look.
        ctrl.Skin = "Metro"
        ' Width and MaxHeight take Unit values in pixels. Changing UnitType here, for example to
        ' Percentage, would change how 420 and 300 are read.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The cast lets SetAttribute be called through IAttributeAccessor. The value is written
        ' out as a raw style attribute, which adds 10 pixels of space above the control.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' The helper receives the live Items collection and adds entries to it directly, so the
        ' items belong to this combo box as soon as the call returns.
        Me.__BuildControl__control667(ctrl.Items)
        ' Passes the control to __PageInspector_SetTraceData with fixed numeric arguments and a
        ' False flag. The literal caption builders below pass True in that position.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 148184, 19557, False)
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the combo box's item collection with one builder call per item, from
    ''' __BuildControl__control668 through __BuildControl__control809, 142 items in all. The order
    ''' of the Add calls is the order in which the items appear in the drop-down.
    ''' </summary>
    Private Sub __BuildControl__control667(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Each step reuses the single ctrl variable: it takes the item a builder returns and
        ' appends it to the end of the collection. A call inserted between two existing calls
        ' places its item between those two entries.
        ctrl = Me.__BuildControl__control668
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control669
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control670
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control671
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control672
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control673
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control674
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control675
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control676
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control677
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control678
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control679
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control680
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control681
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control682
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control683
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control684
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control685
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control686
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control687
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control688
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control689
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control690
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control691
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control692
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control693
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control694
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control695
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control696
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control697
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control698
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control699
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control700
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control701
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control702
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control703
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control704
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control705
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control706
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control707
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control708
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control709
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control710
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control711
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control712
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control713
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control714
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control715
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control716
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control717
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control718
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control719
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control720
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control721
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control722
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control723
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control724
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control725
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control726
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control727
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control728
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control729
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control730
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control731
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control732
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control733
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control734
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control735
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control736
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control737
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control738
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control739
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control740
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control741
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control742
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control743
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control744
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control745
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control746
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control747
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control748
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control749
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control750
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control751
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control752
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control753
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control754
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control755
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control756
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control757
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control758
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control759
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control760
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control761
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control762
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control763
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control764
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control765
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control766
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control767
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control768
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control769
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control770
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control771
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control772
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control773
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control774
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control775
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control776
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control777
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control778
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control779
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control780
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control781
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control782
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control783
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control784
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control785
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control786
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control787
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control788
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control789
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control790
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control791
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control792
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control793
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control794
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control795
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control796
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control797
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control798
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control799
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control800
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control801
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control802
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control803
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control804
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control805
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control806
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control807
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control808
        __ctrl.Add(ctrl)

        ' Last item added. Any call appended after this one puts its item at the bottom of the
        ' drop-down.
        ctrl = Me.__BuildControl__control809
        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Returns the caption block that introduces the ModifyPermission check boxes: three line
    ''' breaks of vertical space, then the bold caption and a non-breaking space.
    ''' </summary>
    Private Function __BuildControl__control810() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' ChrW(13) & ChrW(10) insert carriage-return/line-feed pairs. Together with the leading
        ' spaces, they only lay out the emitted HTML source, because browsers collapse that
        ' whitespace and the <br /> tags provide the visible spacing.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong" & _
            ">Modify permissions for Password Lists can:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 167741, 165, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the ModifyPermission check box list, which holds the three password permission boxes.
    ''' </summary>
    Private Function __BuildControlModifyPermission() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBoxList
        ctrl = New Global.System.Web.UI.WebControls.CheckBoxList
        ' Assigned to the ModifyPermission field before configuration, so the page reads the box
        ' states from this instance on postback.
        Me.ModifyPermission = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ModifyPermission"
        ' The horizontal repeat direction renders the boxes side by side in one row next to the
        ' caption.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' AutoPostBack submits the page on every tick or untick, so server-side handlers see each
        ' change immediately rather than on a later button press.
        ctrl.AutoPostBack = True
        Me.__BuildControl__control811(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 167906, 408, False)
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the Add, Edit and Delete Passwords boxes in that order. Code that reads the list by
    ''' index depends on this order: index 0 is Add, 1 is Edit and 2 is Delete.
    ''' </summary>
    Private Sub __BuildControl__control811(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control812
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control813
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control814
        __ctrl.Add(ctrl)

    End Sub

    Private Function __BuildControl__control812() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ' All three items share the Value "True", so they cannot be told apart by value.
        ' SelectedValue returns "True" whenever any box is ticked, so each box's state has to be
        ' read from its own Selected flag or by index.
        ctrl.Value = "True"
        ctrl.Text = "Add Passwords"
        Return ctrl
    End Function
    ''' <summary>
    ''' Second box, at index 1. It has no Selected setting, so it starts unticked until page code
    ''' sets it.
    ''' </summary>
    Private Function __BuildControl__control813() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Text = "Edit Passwords"
        Return ctrl
    End Function
    ''' <summary>
    ''' Third box, at index 2, which also starts unticked.
    ''' </summary>
    Private Function __BuildControl__control814() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Text = "Delete Passwords"
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for the creator-permission radio buttons, preceded by two line breaks
    ''' and followed by one so the buttons start on a new line.
    ''' </summary>
    Private Function __BuildControl__control815() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' The caption is split across concatenated string pieces on continuation lines. The pieces
        ' join into one sentence, so wording can be edited inside any piece without changing the
        ' surrounding markup.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     " & _
            "                   <strong>When users create a Password List and copy permissions " & _
            "from another Password List or Template, also add permissions for the user creatin" & _
            "g the Password List:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _
            "                     "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 168314, 345, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AddCreatorToTemplatePermissions Yes/No radio list, laid out horizontally. Unlike
    ''' the check box lists it has no AutoPostBack, so a change reaches the server only with the
    ''' next postback.
    ''' </summary>
    Private Function __BuildControlAddCreatorToTemplatePermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AddCreatorToTemplatePermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddCreatorToTemplatePermissions"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control816(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 168659, 316, False)
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds Yes, then No. Radio buttons in one list are mutually exclusive, so the list's
    ''' SelectedValue is either "True" or "False".
    ''' </summary>
    Private Sub __BuildControl__control816(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control817
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control818
        __ctrl.Add(ctrl)

    End Sub

    Private Function __BuildControl__control817() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ' Yes is the initial selection until page code changes it.
        ctrl.Selected = True
        ctrl.Text = "Yes"
        Return ctrl
    End Function
    ''' <summary>
    ''' The No item carries the value "False" and is not preselected.
    ''' </summary>
    Private Function __BuildControl__control818() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for the setting that controls Security Administrators granting password
    ''' permissions to themselves.
    ''' </summary>
    Private Function __BuildControl__control819() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' ChrW(39) inserts a single quote on each side of the word Administration in the rendered
        ' caption.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <st" & _
            "rong>When administering Password List permissions from within the " & Global.Microsoft.VisualBasic.ChrW(39) & "Administration" & Global.Microsoft.VisualBasic.ChrW(39) & " area, prevent Security Administrators from granting " & _
            "themselves permissions to passwords - either via their own account, or security gr" & _
            "oups which they are a member of:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _
            "                     "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 168975, 387, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the PreventSecAdminPLPermissions Yes/No radio list, horizontal and without
    ''' AutoPostBack, on the same pattern as AddCreatorToTemplatePermissions.
    ''' </summary>
    Private Function __BuildControlPreventSecAdminPLPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.PreventSecAdminPLPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventSecAdminPLPermissions"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control820(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 169362, 313, False)
        Return ctrl
    End Function

    ''' <summary>
    ''' Yes ("True") is added first and No ("False") second.
    ''' </summary>
    Private Sub __BuildControl__control820(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control821
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control822
        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Yes is the initial selection for this setting as well.
    ''' </summary>
    Private Function __BuildControl__control821() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Selected = True
        ctrl.Text = "Yes"
        Return ctrl
    End Function
    Private Function __BuildControl__control822() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns the caption that precedes the CopyTemplateFields check boxes. It ends with a
    ''' non-breaking space so the first box does not touch the text.
    ''' </summary>
    Private Function __BuildControl__control823() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <st" & _
            "rong>When copying settings from a Template to a Password List, also copy the foll" & _
            "owing field values:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 169675, 212, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the CopyTemplateFields check box list with two horizontal boxes. AutoPostBack posts
    ''' the page on every change, as with ModifyPermission.
    ''' </summary>
    Private Function __BuildControlCopyTemplateFields() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBoxList
        ctrl = New Global.System.Web.UI.WebControls.CheckBoxList
        Me.CopyTemplateFields = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyTemplateFields"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        Me.__BuildControl__control824(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 169887, 324, False)
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds Password List Name at index 0 and Description at index 1.
    ''' </summary>
    Private Sub __BuildControl__control824(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control825
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control826
        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Both boxes use the Value "True", so, as with the permission boxes, their state must be read
    ''' per item or by index. Neither box is preselected.
    ''' </summary>
    Private Function __BuildControl__control825() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Text = "Password List Name"
        Return ctrl
    End Function
    Private Function __BuildControl__control826() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Text = "Description"
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for the option that allows a different image to be chosen when copying
    ''' from a Template.
    ''' </summary>
    Private Function __BuildControl__control827() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <st" & _
            "rong>When copying settings from a Template to a Password List, allow a different " & _
            "image for the Password List to be selected:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 170211, 237, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AllowImageChangeLinkingTemplate Yes/No radio list, horizontal and without
    ''' AutoPostBack.
    ''' </summary>
    Private Function __BuildControlAllowImageChangeLinkingTemplate() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AllowImageChangeLinkingTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowImageChangeLinkingTemplate"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control828(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 170448, 316, False)
        Return ctrl
    End Function

    Private Sub __BuildControl__control828(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control829
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control830
        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Yes is preselected here too.
    ''' </summary>
    Private Function __BuildControl__control829() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Selected = True
        ctrl.Text = "Yes"
        Return ctrl
    End Function
    Private Function __BuildControl__control830() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for the copy/move/link option based on View access. It ends right after
    ''' a non-breaking space so the info icon built next stays on the same line.
    ''' </summary>
    Private Function __BuildControl__control831() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & _
            "             <strong>Allow users to copy/move/link passwords to Password Lists which they " & _
            "have View access to:</strong>&nbsp;"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 170764, 207, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Image8 info icon shown beside that caption. Hovering over it shows the ToolTip
    ''' text, which explains the effect of choosing No.
    ''' </summary>
    Private Function __BuildControlImage8() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image8"
        ' The ~ prefix resolves the path against the application root, so the icon loads from the
        ' same place whatever folder the requesting page is in.
        ctrl.ImageUrl = "~/images/comment.png"
        ' AbsMiddle centres the icon vertically against the surrounding line of text.
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' The ToolTip is rendered as the image's title attribute. The long string is joined from
        ' two pieces.
        ctrl.ToolTip = "If you select No for this option, the users can only copy/move/link to Password Lists" & _
            " they have Modify or Admin rights to"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 170971, 227, False)
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns a single line break that moves the following content below the caption and icon.
    ''' </summary>
    Private Function __BuildControl__control832() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' Only whitespace and one <br /> tag. The line break is the only visible effect.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 171198, 58, True)
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the Yes/No item collection passed in by its caller, adding Yes first and No second.
    ''' </summary>
    Private Sub __BuildControl__control833(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control834
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control835
        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Yes carries the value "True" but is not preselected.
    ''' </summary>
    Private Function __BuildControl__control834() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function
    Private Function __BuildControl__control835() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "False"
        ' No is the initial selection here, the reverse of the other Yes/No lists in this file, so
        ' No shows until page code changes it.
        ctrl.Selected = True
        ctrl.Text = "No"
        Return ctrl
    End Function

End Class
End Namespace
