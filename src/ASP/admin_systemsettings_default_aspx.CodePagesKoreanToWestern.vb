' Builds the entries of a drop-down list of text encodings on this page, one Telerik
' RadComboBoxItem per function, with labels running from Korean (Mac) to Western European
' (Windows) in alphabetical order when case is ignored. Every function runs the same fixed
' sequence: create a fresh item, apply the page's stylesheet skin, set the display Text, set the
' encoding-name Value, and set a ToolTip of the form "CodePage = " followed by the Value. It then
' passes the item to __PageInspector_SetTraceData and returns it. The functions share no fields
' and keep no state, so each call yields a new item with no parent, and the caller must add it to
' a list.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control774 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control774() As Telerik.Web.UI.RadComboBoxItem
        ' Each call constructs a new item instead of reusing a cached one, so two calls return two
        ' distinct objects, and nothing in this function attaches the item to a combo box.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' This runs before the property assignments so that the values set below override anything
        ' the stylesheet skin provides. Moving it after them would let the skin overwrite Text,
        ' Value or ToolTip.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (Mac)"
        ctrl.Value = "x-mac-korean"
        ' In every function of this class the ToolTip is "CodePage = " plus the exact Value.
        ' Nothing derives one from the other, so editing a Value means editing this string by hand
        ' as well.
        ctrl.ToolTip = "CodePage = x-mac-korean"
        ' The two integers differ for every item and are passed exactly as written. The Nothing
        ' and False arguments are identical in every call here.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 162873, 102, False)
        ' The caller takes ownership of the returned item; until it is added to a collection it
        ' has no parent.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control775 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control775() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The label carries no number while the Value does (x-cp20949), so the Value cannot be
        ' recovered by parsing the label.
        ctrl.Text = "Korean Wansung"
        ctrl.Value = "x-cp20949"
        ' Hovering over this entry shows "CodePage = x-cp20949".
        ctrl.ToolTip = "CodePage = x-cp20949"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163009, 98, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control776 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control776() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Latin 3 (ISO)"
        ' Here the label number and the ISO part number agree (Latin 3 maps to iso-8859-3). In the
        ' Latin 9 item they do not.
        ctrl.Value = "iso-8859-3"
        ctrl.ToolTip = "CodePage = iso-8859-3"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163141, 99, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control777 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control777() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Latin 9 (ISO)"
        ' Latin 9 maps to iso-8859-15, not iso-8859-9, and iso-8859-9 is the Turkish (ISO) entry
        ' further down. The number in a label must therefore never be used to build a Value.
        ctrl.Value = "iso-8859-15"
        ctrl.ToolTip = "CodePage = iso-8859-15"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163274, 101, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control778 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control778() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Nordic (DOS)"
        ' Values are not case-normalised across the list. This one is upper-case IBM865, while
        ' Turkish (DOS) and Western European (DOS) use lower-case ibm857 and ibm850, so an exact
        ' string comparison sees each Value as written.
        ctrl.Value = "IBM865"
        ctrl.ToolTip = "CodePage = IBM865"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163409, 90, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control779 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control779() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Norwegian (IA5)"
        ' This shares the x-IA5 prefix with Swedish (IA5) and Western European (IA5). Only the
        ' suffix after the last hyphen tells them apart, and the Western European item has no
        ' suffix at all.
        ctrl.Value = "x-IA5-Norwegian"
        ctrl.ToolTip = "CodePage = x-IA5-Norwegian"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163533, 111, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control780 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control780() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The label sorts under "OEM" even though the Value follows the same IBM plus three-digit
        ' pattern as the DOS entries, so an item's position in the sequence follows its label, not
        ' its Value.
        ctrl.Text = "OEM Cyrillic"
        ctrl.Value = "IBM855"
        ctrl.ToolTip = "CodePage = IBM855"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163678, 90, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control781 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control781() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "OEM Multilingual Latin I"
        ' The Value is zero-padded to five digits (IBM00858), unlike the three-digit IBM437 and
        ' IBM855 nearby. The padding is part of the string and must be kept.
        ctrl.Value = "IBM00858"
        ctrl.ToolTip = "CodePage = IBM00858"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163802, 106, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control782 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control782() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "OEM United States"
        ctrl.Value = "IBM437"
        ' Each function builds exactly one item and fixes no index, so on-screen order is set
        ' entirely by the order in which the caller adds the items.
        ctrl.ToolTip = "CodePage = IBM437"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 163942, 95, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control783 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control783() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Portuguese (DOS)"
        ' Selecting this entry yields Text "Portuguese (DOS)", Value "IBM860" and ToolTip
        ' "CodePage = IBM860". The label and the Value share no word.
        ctrl.Value = "IBM860"
        ctrl.ToolTip = "CodePage = IBM860"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164071, 94, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control784 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control784() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Romanian (Mac)"
        ' Mac entries use the x-mac- prefix (Korean, Romanian, Thai, Turkish, Ukrainian), except
        ' Western European (Mac), whose Value is the bare word "macintosh".
        ctrl.Value = "x-mac-romanian"
        ctrl.ToolTip = "CodePage = x-mac-romanian"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164199, 108, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control785 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control785() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Swedish (IA5)"
        ' This is the second of the three IA5 entries. The other two are Norwegian (IA5) and
        ' Western European (IA5).
        ctrl.Value = "x-IA5-Swedish"
        ctrl.ToolTip = "CodePage = x-IA5-Swedish"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164341, 105, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control786 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control786() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label sorts before "TCA Taiwan" because a period compares lower than any letter.
        ctrl.Text = "T.61"
        ctrl.Value = "x-cp20261"
        ctrl.ToolTip = "CodePage = x-cp20261"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164480, 88, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control787 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control787() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "TCA Taiwan"
        ' The three Taiwan entries use x-cp20001, x-cp20004 and x-cp20005. The numbers are not
        ' consecutive, so no Taiwan Value can be produced by counting from another.
        ctrl.Value = "x-cp20001"
        ctrl.ToolTip = "CodePage = x-cp20001"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164602, 94, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control788 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control788() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "TeleText Taiwan"
        ctrl.Value = "x-cp20004"
        ctrl.ToolTip = "CodePage = x-cp20004"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164730, 99, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control789 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control789() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Thai (Mac)"
        ' There are two Thai entries, and only the parenthesised suffix and the Value distinguish
        ' the Mac variant from the Windows one.
        ctrl.Value = "x-mac-thai"
        ctrl.ToolTip = "CodePage = x-mac-thai"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164863, 96, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control790 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control790() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Thai (Windows)"
        ' windows-874 is the only Windows Value here with three digits. The others, windows-1254,
        ' windows-1258 and Windows-1252, have four.
        ctrl.Value = "windows-874"
        ctrl.ToolTip = "CodePage = windows-874"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 164993, 102, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control791 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control791() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Turkish (DOS)"
        ' This Value is lower case, as is ibm850 for Western European (DOS), whereas IBM865,
        ' IBM855, IBM437 and IBM860 are upper case.
        ctrl.Value = "ibm857"
        ctrl.ToolTip = "CodePage = ibm857"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165129, 91, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control792 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control792() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The four Turkish entries (DOS, ISO, Mac, Windows) sit together because their labels
        ' share a prefix and differ only in the parenthesised suffix.
        ctrl.Text = "Turkish (ISO)"
        ctrl.Value = "iso-8859-9"
        ctrl.ToolTip = "CodePage = iso-8859-9"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165254, 99, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control793 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control793() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Turkish (Mac)"
        ' This Value follows the x-mac- pattern, matching Romanian (Mac) and Ukrainian (Mac).
        ctrl.Value = "x-mac-turkish"
        ctrl.ToolTip = "CodePage = x-mac-turkish"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165387, 105, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control794 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control794() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Turkish (Windows)"
        ' Selecting this entry yields Value "windows-1254" and ToolTip "CodePage = windows-1254".
        ctrl.Value = "windows-1254"
        ctrl.ToolTip = "CodePage = windows-1254"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165526, 107, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control795 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control795() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ukrainian (Mac)"
        ' The Ukrainian entry exists only in its Mac form; there is no DOS, ISO or Windows
        ' Ukrainian item.
        ctrl.Value = "x-mac-ukrainian"
        ctrl.ToolTip = "CodePage = x-mac-ukrainian"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165667, 111, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control796 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control796() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The label says only "Unicode", while the Value is utf-16, so the byte form is visible
        ' only in the Value and ToolTip.
        ctrl.Text = "Unicode"
        ctrl.Value = "utf-16"
        ctrl.ToolTip = "CodePage = utf-16"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165812, 85, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control797 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control797() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (Big endian)"
        ' unicodeFFFE has no hyphen and mixes cases, unlike the utf- Values around it. It must be
        ' kept exactly as written.
        ctrl.Value = "unicodeFFFE"
        ctrl.ToolTip = "CodePage = unicodeFFFE"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 165931, 108, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control798 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control798() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This sorts before "Unicode (UTF-32)" because, after the common "Unicode (UTF-32" prefix,
        ' a space compares lower than a closing parenthesis.
        ctrl.Text = "Unicode (UTF-32 Big endian)"
        ctrl.Value = "utf-32BE"
        ctrl.ToolTip = "CodePage = utf-32BE"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166073, 109, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control799 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control799() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (UTF-32)"
        ' For this item the ToolTip reads "CodePage = utf-32", pairing with the big-endian
        ' utf-32BE entry above.
        ctrl.Value = "utf-32"
        ctrl.ToolTip = "CodePage = utf-32"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166216, 94, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control800 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control800() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (UTF-7)"
        ' The Value "utf-7" differs from the label only in case and in the missing parentheses and
        ' "Unicode" prefix.
        ctrl.Value = "utf-7"
        ctrl.ToolTip = "CodePage = utf-7"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166344, 91, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control801 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control801() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Unicode (UTF-8)"
        ' Selecting this entry yields Text "Unicode (UTF-8)", Value "utf-8" and ToolTip "CodePage
        ' = utf-8".
        ctrl.Value = "utf-8"
        ctrl.ToolTip = "CodePage = utf-8"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166469, 91, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control802 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control802() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' US-ASCII follows every Unicode label only when case is ignored, because 's' comes after
        ' 'n'. An ordinal comparison would put it before them, since upper-case 'S' precedes
        ' lower-case 'n'.
        ctrl.Text = "US-ASCII"
        ctrl.Value = "us-ascii"
        ctrl.ToolTip = "CodePage = us-ascii"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166594, 90, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control803 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control803() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Vietnamese (Windows)"
        ' windows-1258 is lower case, like windows-1254 and windows-874. The Western European
        ' (Windows) entry is the only one that capitalises "Windows".
        ctrl.Value = "windows-1258"
        ctrl.ToolTip = "CodePage = windows-1258"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166718, 110, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control804 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control804() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Wang Taiwan"
        ' This is the last of the three Taiwan entries. Its Value, x-cp20005, follows TeleText
        ' Taiwan's x-cp20004.
        ctrl.Value = "x-cp20005"
        ctrl.ToolTip = "CodePage = x-cp20005"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166862, 95, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control805 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control805() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Western European (DOS)"
        ' This is a lower-case IBM Value, like ibm857. An exact, case-sensitive match against
        ' IBM850 would not find it.
        ctrl.Value = "ibm850"
        ctrl.ToolTip = "CodePage = ibm850"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 166991, 100, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control806 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control806() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Western European (IA5)"
        ' The Value is the bare x-IA5 with no country suffix, which distinguishes it from
        ' x-IA5-Norwegian and x-IA5-Swedish.
        ctrl.Value = "x-IA5"
        ctrl.ToolTip = "CodePage = x-IA5"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 167125, 98, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control807 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control807() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Western European (ISO)"
        ' Selecting this entry yields Value "iso-8859-1". The ISO part number 1 appears nowhere in
        ' the label.
        ctrl.Value = "iso-8859-1"
        ctrl.ToolTip = "CodePage = iso-8859-1"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 167257, 108, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control808 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control808() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Western European (Mac)"
        ' Unlike the other Mac entries, this Value has no x-mac- prefix and no language word.
        ctrl.Value = "macintosh"
        ctrl.ToolTip = "CodePage = macintosh"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 167399, 106, False)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control809 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control809() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Western European (Windows)"
        ' This Value begins with a capital W, unlike windows-1254, windows-1258 and windows-874,
        ' so Values cannot be assumed to share one casing.
        ctrl.Value = "Windows-1252"
        ctrl.ToolTip = "CodePage = Windows-1252"
        ' This is the last item in alphabetical order. It follows the same create, skin, assign,
        ' trace, return sequence as every other function here.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 167539, 116, False)
        Return ctrl
    End Function

End Class
End Namespace
