' Builds, one control at a time, a stretch of the system settings administration page: the markup
' that closes the mobile access tab and opens the password list options tab, two Yes/No radio
' lists for export permissions, and the entries of a code page picker. Each literal builder
' returns a LiteralControl holding fixed markup. Each list builder creates a RadioButtonList,
' stores it in the page field of the same name, applies the skin, sets its ID and layout, and
' fills its items through a helper. The combo box item builders each return one RadComboBoxItem
' whose Value is a code page name and, apart from the default entry, whose ToolTip repeats that
' name. Every builder that returns a control passes it to __PageInspector_SetTraceData before
' returning; the ListItem builders and the item-filling helpers do not.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Markup emitted between two tabs: it closes the mobile access options section and opens
        ''' the password list options section, and the trailing line break and spaces render only as
        ''' whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control657() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                ")
            ' The literal, Nothing, two numbers and True are handed to
            ' __PageInspector_SetTraceData; the literal builders pass True as the last element,
            ' while the RadioButtonList and combo item builders pass False.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146605, 144, True})
            Return literal
        End Function

        ''' <summary>
        ''' Intro paragraph for the tab followed by the bold label of the first setting; it ends
        ''' with &amp;nbsp; and no line break, so whatever control is rendered next sits on the same
        ''' line as the label.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control658() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for how Password Lists are used in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to export passwords from their Private Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146814, 354, True})
            Return literal
        End Function

        ''' <summary>
        ''' Yes option for private-list exports. Selected = True makes Yes the initial choice unless
        ''' the selection is set later; the matching shared-list item in __BuildControl__control664
        ''' leaves Selected unset, so that list starts with no option checked.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control660() As ListItem
            Dim item As New ListItem()
            ' Value is the string "True", not a Boolean, so anything reading the list's
            ' SelectedValue gets text and has to compare or parse it.
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' No option; its Value "False" pairs with the "True" of the Yes item, so a list with a
        ''' selection yields one of those two strings.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control661() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes and then No to the passed collection; starting from the new, empty Items of a
        ''' RadioButtonList, this puts Yes at index 0 and No at index 1, which is also their
        ''' left-to-right order when the list repeats horizontally.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control659(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = __BuildControl__control660()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control661()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Creates the private-list export setting. The ExportPrivatePasswordLists field is
        ''' assigned before anything else, so page code reading that field refers to this same
        ''' instance.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExportPrivatePasswordLists() As RadioButtonList
            Dim list As New RadioButtonList()
            ExportPrivatePasswordLists = list
            ' The skin is applied before the ID, layout and items are set, so those explicit
            ' settings take precedence over values from the page's style sheet theme.
            list.ApplyStyleSheetSkin(Me)
            list.ID = "ExportPrivatePasswordLists"
            ' Horizontal repetition renders Yes and No side by side after the label instead of
            ' stacked.
            list.RepeatDirection = WebControls.RepeatDirection.Horizontal
            ' After this call the list holds [Yes (selected), No].
            __BuildControl__control659(list.Items)
            Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 147168, 311, False})
            Return list
        End Function

        ''' <summary>
        ''' Ends the previous setting with two line breaks and opens the bold label of the
        ''' shared-list export setting, again ending with &amp;nbsp; so the next control stays on
        ''' the label's line.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control662() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow Password List Administrators to export passwords from Shared Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147479, 199, True})
            Return literal
        End Function

        ''' <summary>
        ''' Yes option for shared-list exports; unlike __BuildControl__control660 it is not
        ''' preselected, so on first render neither radio button of ExportSharedPasswordLists is
        ''' checked unless a selection is set later.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control664() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control665() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Same Yes-then-No filling as __BuildControl__control659, but with the pair where neither
        ''' item is preselected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control663(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = __BuildControl__control664()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control665()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Built the same way as the private-list setting: field assigned first, skin applied, ID
        ''' equal to the field name, horizontal layout, then items. Only the initial selection
        ''' differs between the two lists.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExportSharedPasswordLists() As RadioButtonList
            Dim list As New RadioButtonList()
            ExportSharedPasswordLists = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "ExportSharedPasswordLists"
            list.RepeatDirection = WebControls.RepeatDirection.Horizontal
            __BuildControl__control663(list.Items)
            Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 147678, 294, False})
            Return list
        End Function

        ''' <summary>
        ''' Heading for the code page choice; unlike the two export labels it ends with &lt;br
        ''' /&gt;, so the next control starts on a new line below the heading.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control666() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147972, 212, True})
            Return literal
        End Function

        ''' <summary>
        ''' Default entry. Its Value "0" is the only one here that is not a code page name, and it
        ''' has no ToolTip, so a reader of the selected value can tell it apart from the named
        ''' pages.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control668() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            ' The skin is applied to each item before Text and Value are set, so the explicit text
            ' and value are the ones that remain.
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Use Web Server Default Code Page"
            item.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148377, 77, False})
            Return item
        End Function

        ''' <summary>
        ''' Named entries from here on follow one pattern: Text is the label shown in the list,
        ''' Value is the code page name, and ToolTip is "CodePage = " followed by that same Value.
        ''' Labels run alphabetically after the default entry (Arabic, Baltic, Central European,
        ''' Chinese, Croatian, Cyrillic), and builder numbers rise in that order, so a new entry
        ''' keeps the order by taking the matching position.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control669() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Arabic (864)"
            ' Value casing follows each name as written (IBM864 here, ibm775 and ibm852 below);
            ' the ToolTip copies the Value character for character, so changing one means changing
            ' the other.
            item.Value = "IBM864"
            item.ToolTip = "CodePage = IBM864"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148488, 90, False})
            Return item
        End Function

        ''' <summary>
        ''' Arabic entries are ordered by the text in parentheses: 864, ASMO 708, DOS, ISO, Mac,
        ''' Windows. Label and Value use different wording, e.g. the label "Arabic (DOS)" carries
        ''' the Value "DOS-720".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control670() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Arabic (ASMO 708)"
            item.Value = "ASMO-708"
            item.ToolTip = "CodePage = ASMO-708"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148612, 99, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control671() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Arabic (DOS)"
            item.Value = "DOS-720"
            item.ToolTip = "CodePage = DOS-720"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148745, 92, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control672() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Arabic (ISO)"
            item.Value = "iso-8859-6"
            item.ToolTip = "CodePage = iso-8859-6"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 148871, 98, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control673() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Arabic (Mac)"
            item.Value = "x-mac-arabic"
            item.ToolTip = "CodePage = x-mac-arabic"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149003, 102, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control674() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Arabic (Windows)"
            item.Value = "windows-1256"
            item.ToolTip = "CodePage = windows-1256"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149139, 106, False})
            Return item
        End Function

        ''' <summary>
        ''' Baltic group of three entries (DOS, ISO, Windows); its DOS entry uses a lower-case ibm
        ''' prefix in the Value, unlike the upper-case IBM864 of the Arabic group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control675() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Baltic (DOS)"
            item.Value = "ibm775"
            item.ToolTip = "CodePage = ibm775"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149279, 90, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control676() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Baltic (ISO)"
            item.Value = "iso-8859-4"
            item.ToolTip = "CodePage = iso-8859-4"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149403, 98, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control677() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Baltic (Windows)"
            item.Value = "windows-1257"
            item.ToolTip = "CodePage = windows-1257"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149535, 106, False})
            Return item
        End Function

        ''' <summary>
        ''' Central European group of four entries, ordered DOS, ISO, Mac, Windows, the same label
        ''' order the Arabic and Baltic groups use for the variants they share.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control678() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Central European (DOS)"
            item.Value = "ibm852"
            item.ToolTip = "CodePage = ibm852"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149675, 100, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control679() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Central European (ISO)"
            item.Value = "iso-8859-2"
            item.ToolTip = "CodePage = iso-8859-2"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149809, 108, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control680() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Central European (Mac)"
            item.Value = "x-mac-ce"
            item.ToolTip = "CodePage = x-mac-ce"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149951, 104, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control681() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Central European (Windows)"
            item.Value = "windows-1250"
            item.ToolTip = "CodePage = windows-1250"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150089, 116, False})
            Return item
        End Function

        ''' <summary>
        ''' Chinese Simplified group of seven entries, ordered by label text: EUC, GB18030, GB2312,
        ''' GB2312-80, HZ, ISO-2022, Mac. GB18030 sorts before GB2312 because the character 1
        ''' precedes 2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control682() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Simplified (EUC)"
            item.Value = "EUC-CN"
            item.ToolTip = "CodePage = EUC-CN"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150239, 102, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control683() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Simplified (GB18030)"
            item.Value = "GB18030"
            item.ToolTip = "CodePage = GB18030"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150375, 108, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control684() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Simplified (GB2312)"
            item.Value = "gb2312"
            item.ToolTip = "CodePage = gb2312"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150517, 105, False})
            Return item
        End Function

        ''' <summary>
        ''' Label and Value differ in naming here: the label shows GB2312-80 while the Value is
        ''' x-cp20936, so the text a user sees and the string returned as the selected value are not
        ''' the same name; search by Value when locating this entry.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control685() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Simplified (GB2312-80)"
            item.Value = "x-cp20936"
            item.ToolTip = "CodePage = x-cp20936"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150656, 114, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control686() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Simplified (HZ)"
            item.Value = "hz-gb-2312"
            item.ToolTip = "CodePage = hz-gb-2312"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150804, 109, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control687() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Simplified (ISO-2022)"
            item.Value = "x-cp50227"
            item.ToolTip = "CodePage = x-cp50227"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 150947, 113, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control688() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Simplified (Mac)"
            item.Value = "x-mac-chinesesimp"
            item.ToolTip = "CodePage = x-mac-chinesesimp"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151094, 124, False})
            Return item
        End Function

        ''' <summary>
        ''' Chinese Traditional group of four entries (Big5, CNS, Eten, Mac); Values use mixed
        ''' casing such as x-Chinese-CNS, which the ToolTip repeats unchanged.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control689() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Traditional (Big5)"
            item.Value = "big5"
            item.ToolTip = "CodePage = big5"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151252, 100, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control690() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Traditional (CNS)"
            item.Value = "x-Chinese-CNS"
            item.ToolTip = "CodePage = x-Chinese-CNS"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151386, 117, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control691() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Traditional (Eten)"
            item.Value = "x-Chinese-Eten"
            item.ToolTip = "CodePage = x-Chinese-Eten"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151537, 120, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control692() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Traditional (Mac)"
            item.Value = "x-mac-chinesetrad"
            item.ToolTip = "CodePage = x-mac-chinesetrad"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151691, 125, False})
            Return item
        End Function

        ''' <summary>
        ''' Croatian has only a Mac entry, so it sits alone between the Chinese Traditional and
        ''' Cyrillic groups.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control693() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Croatian (Mac)"
            item.Value = "x-mac-croatian"
            item.ToolTip = "CodePage = x-mac-croatian"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151850, 108, False})
            Return item
        End Function

        ''' <summary>
        ''' Cyrillic group ordered DOS, ISO, KOI8-R, KOI8-U; the DOS entry's Value uses the cp
        ''' prefix (cp866) rather than the ibm prefix of the Baltic and Central European DOS
        ''' entries.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control694() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (DOS)"
            item.Value = "cp866"
            item.ToolTip = "CodePage = cp866"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 151992, 90, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control695() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (ISO)"
            item.Value = "iso-8859-5"
            item.ToolTip = "CodePage = iso-8859-5"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152116, 100, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control696() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (KOI8-R)"
            item.Value = "koi8-r"
            item.ToolTip = "CodePage = koi8-r"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152250, 95, False})
            Return item
        End Function

        ''' <summary>
        ''' Last entry built here. KOI8-U follows KOI8-R because U sorts after R, and like every
        ''' named entry its ToolTip is "CodePage = " plus its Value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control697() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (KOI8-U)"
            item.Value = "koi8-u"
            item.ToolTip = "CodePage = koi8-u"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152379, 95, False})
            Return item
        End Function
    End Class
End Namespace
