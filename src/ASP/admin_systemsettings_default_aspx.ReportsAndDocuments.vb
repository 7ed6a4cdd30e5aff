' Builds one stretch of the system-settings administration form: a report-size combo box, four
' two-choice radio button lists, an information icon, and the literal HTML captions between them,
' plus the item list for a document-size combo. Each control builder creates its control and
' assigns it to the page field of the same name where one exists. It then applies the page's style
' sheet skin before setting its own properties, fills its Items collection through a separate
' filler routine, and records trace data last. Fillers add items in a fixed order, which becomes
' the order and index of the choices shown.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control558() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' The skin is applied before Text and Value are set, so these explicit settings take
        ' precedence over any skin values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "2.5 MB"
        ' Value counts 1024 per displayed megabyte: 2.5 × 1024 = 2560, which matches the Text. The
        ' following items keep the same rule.
        __ctrl.Value = "2560"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133890, 54, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control559() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3.0 MB"
        ' 3.0 × 1024 = 3072, so the list steps by 512 for each half megabyte.
        __ctrl.Value = "3072"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133974, 54, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control560() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3.5 MB"
        __ctrl.Value = "3584"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134058, 54, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control561() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "4.0 MB"
        __ctrl.Value = "4096"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134142, 54, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control562() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "4.5 MB"
        __ctrl.Value = "4608"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134226, 54, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control563() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5.0 MB"
        ' This is the largest report-size choice: 5.0 × 1024 = 5120.
        __ctrl.Value = "5120"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134310, 54, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the report-size combo's item collection. Items are appended in call order, so the
    ''' twelve builders 552 through 563 land at positions 0 through 11. The single listItem variable
    ''' can be reused because Add keeps a reference to each item it receives.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control551(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim listItem As Global.Telerik.Web.UI.RadComboBoxItem
        listItem = Me.__BuildControl__control552

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control553

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control554

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control555

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control556

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control557

        __ctrl.Add(listItem)

        ' From this point the items come from the half-megabyte builders above, 2.5 MB through 5.0
        ' MB, so the list stays in ascending size order.
        listItem = Me.__BuildControl__control558

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control559

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control560

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control561

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control562

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control563

        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Creates the report-size combo box, wires it to the MaxReportSize page field, styles it, and
    ''' populates its items before returning it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMaxReportSize() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        ' The page field is assigned before any configuration, so the field and the returned
        ' control are the same instance from the start.
        Me.MaxReportSize = __ctrl

        ' The skin goes on first; the ID, Skin, Width and style attribute set afterwards override
        ' anything it supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaxReportSize"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Writes a raw style attribute through IAttributeAccessor, adding top padding without
        ' touching the typed Style properties or Width.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' The filler receives the combo's live Items collection, so its additions land directly on
        ' this control, after the ID and skin are in place.
        Me.__BuildControl__control551(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133217, 1225, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Produces the caption for the bad-password matching setting as raw HTML: two line breaks and
    ''' a bold label. The newlines and indentation are emitted verbatim.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control564() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.System.Environment.NewLine & "" & Global.System.Environment.NewLine & "                    <br /><br />                                          " & Global.System.Environment.NewLine & "" & Global.System.Environment.NewLine & "                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134442, 179, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the information icon beside the bad-password caption and assigns it to the Image1
    ''' field; its tooltip carries the explanatory example.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        ' The leading ~ is resolved against the application root when the URL is rendered, so the
        ' path does not depend on this page's folder.
        __ctrl.ImageUrl = "~/images/comment.png"
        ' AbsMiddle aligns the icon with the middle of the surrounding caption text.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "For example, Password01 would be a bad password as the word 'password' is deemed to be bad"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134621, 196, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control565() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl
        ' A single line break separates the icon from the radio buttons that follow.
        __ctrl.Text = "<br />" & Global.System.Environment.NewLine & "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134817, 28, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' ListItem is not a Control, so unlike the combo items it gets no skin application or trace
    ''' registration; only Value and Text are set.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control567() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' The posted value is the string "True", which Boolean.Parse accepts, while the user sees
        ' "Yes".
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control568() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes before No, so Yes is index 0 and No is index 1 in the regular-expression option
    ''' list.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control566(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control567

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control568

        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Creates the Yes/No list for regular-expression matching of bad passwords and assigns it to
    ''' its page field before filling it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlUseRegExMatchingBadPasswords() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.UseRegExMatchingBadPasswords = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UseRegExMatchingBadPasswords"
        ' Horizontal direction renders the two choices side by side instead of stacked.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control566(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134845, 285, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control569() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl
        ' Caption for the navigation-tree sort setting; the string literal is split mid-word only
        ' across source lines, and the rendered text is continuous.
        __ctrl.Text = "" & Global.System.Environment.NewLine &
            "" & Global.System.Environment.NewLine &
            "                    <br /><br />" & Global.System.Environment.NewLine &
            "" & Global.System.Environment.NewLine &
            "                    <strong>In the Passwords Navigation Tree, sort alphabe" &
            "tically by:</strong>&nbsp;<br />" & Global.System.Environment.NewLine &
            "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 135130, 168, True)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control571() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' "True" selects folders sorted ahead of password lists.
        __ctrl.Value = "True"
        __ctrl.Text = "Folders first, then Password Lists"
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control572() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' "False" sorts all nodes together regardless of whether they are folders or password
        ' lists.
        __ctrl.Value = "False"
        __ctrl.Text = "Regardless of Folder/Password List node type"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Places the folders-first choice at index 0 and the mixed ordering at index 1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control570(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control571

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control572

        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Creates the sort-order list and assigns it to SortNavTree. Its items map the setting onto
    ''' "True" and "False" rather than onto descriptive keys.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSortNavTree() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.SortNavTree = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortNavTree"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control570(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 135298, 377, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control573() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl
        ' Caption for the audit-record purging option, followed by a line break before its radio
        ' buttons.
        __ctrl.Text = "" & Global.System.Environment.NewLine & "" & Global.System.Environment.NewLine & "                    <br /><br />" & Global.System.Environment.NewLine & "" & Global.System.Environment.NewLine & "                    <strong>Enable option for purgi" &
            "ng of Auditing records:</strong><br />" & Global.System.Environment.NewLine & "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 135675, 151, True)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control575() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' "True" enables the purging option; "No" posts "False".
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control576() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes before No for the audit-purging list, matching the order used by the other Yes/No
    ''' lists.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control574(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control575

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control576

        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Creates the audit-purging Yes/No list and assigns it to the AllowAuditPurging field.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAllowAuditPurging() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.AllowAuditPurging = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowAuditPurging"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control574(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 135826, 274, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control577() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl
        ' Caption asking how URL columns in grids should be displayed; the two options below
        ' choose between an icon link and a text link.
        __ctrl.Text = "" & Global.System.Environment.NewLine & "" & Global.System.Environment.NewLine & "                    <br /><br />" & Global.System.Environment.NewLine & "                                           " & Global.System.Environment.NewLine & "                    <strong>When displaying URL colu" &
            "mns in grids, display the URL value as a:</strong><br />" & Global.System.Environment.NewLine & "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136100, 213, True)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control579() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' "True" selects the icon hyperlink form; "False" selects the plain text link.
        __ctrl.Value = "True"
        __ctrl.Text = "Icon Hyperlink"
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control580() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "Text Hyperlink"
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control578(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control579

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control580

        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Creates the URL-display list and assigns it to ShowIconForURLFields, so "True" here means
    ''' show the icon.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlShowIconForURLFields() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.ShowIconForURLFields = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowIconForURLFields"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control578(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136313, 300, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control581() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl
        ' Caption for the document-upload setting; the final string pieces only continue the
        ' indentation whitespace.
        __ctrl.Text = "" & Global.System.Environment.NewLine & "" & Global.System.Environment.NewLine & "                    <br /><br />     " & Global.System.Environment.NewLine & "" & Global.System.Environment.NewLine & "                    <strong>Allow documents to be" &
            " uploaded into Passwordstate:</strong><br />" & Global.System.Environment.NewLine & "                " &
            "    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136613, 160, True)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control583() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' "True" allows document uploads; "No" posts "False".
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control584() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control582(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control583

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control584

        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Creates the document-upload Yes/No list and assigns it to the AllowDocuments field.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAllowDocuments() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.AllowDocuments = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowDocuments"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control582(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136773, 271, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control585() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl
        ' Caption for the upload size limit; it introduces the document-size choices built below.
        __ctrl.Text = "" & Global.System.Environment.NewLine & "" & Global.System.Environment.NewLine & "                    <br /><br />" & Global.System.Environment.NewLine & "                            " & Global.System.Environment.NewLine & "                     <strong>Limit the size" &
            " of documents which can be uploaded to:</strong><br />" & Global.System.Environment.NewLine & "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137044, 187, True)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control587() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        ' "0" is the no-limit choice here, not a size, so it must not be read as a zero-megabyte
        ' cap.
        __ctrl.Text = "No Restrictions"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137405, 60, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control588() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "1.0 MB"
        ' Unlike the report-size list, these values are whole megabytes: "1.0 MB" is 1, not 1024.
        ' Reading a value from one list with the other list's unit would be off by a factor of
        ' 1024.
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137495, 51, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control589() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "2.0 MB"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137576, 51, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control590() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3.0 MB"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137657, 51, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control591() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5.0 MB"
        ' The document-size list skips 4 MB, jumping from 3 to 5. The value again equals the
        ' displayed megabytes.
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137738, 51, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control592() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10.0 MB"
        ' From 10 MB upward the displayed text grows to seven characters; the value is still the
        ' plain megabyte count.
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137819, 53, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control593() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20.0 MB"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137902, 53, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control594() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25.0 MB"
        __ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 137985, 53, False)
        Return __ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control595() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "50.0 MB"
        ' 50 is the largest document-size choice offered.
        __ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 138068, 53, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a document-size item collection in ascending order, with No Restrictions at index 0
    ''' followed by 1 through 50 MB at indexes 1 to 8.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control586(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim listItem As Global.Telerik.Web.UI.RadComboBoxItem
        listItem = Me.__BuildControl__control587

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control588

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control589

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control590

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control591

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control592

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control593

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control594

        __ctrl.Add(listItem)

        ' The 50 MB item is added last, so it takes the final index, 8.
        listItem = Me.__BuildControl__control595

        __ctrl.Add(listItem)
    End Sub
End Class
End Namespace
