' Builds one entry for an encoding picker on the system settings admin page. Each function creates
' a new Telerik RadComboBoxItem whose Text is a readable label and whose Value is an encoding
' name. Every function runs the same steps in the same order: create the item, apply the page's
' style sheet skin, set Text, Value and ToolTip, pass the item to __PageInspector_SetTraceData,
' and return it. The functions share no state and can be called in any order. None of them adds
' its item to a combo box, so placing the entry is up to the caller. The class is partial and
' inherits admin_systemsettings_default, so Me in each function is that page.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger treat this function as non-user code, so stepping
    ''' passes over it. The same holds for every builder below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control736() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Each call constructs a fresh item. Calling a builder twice gives two separate entries,
        ' never one shared object.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before any property is set. As a result, the Text, Value and ToolTip
        ' assigned next replace whatever the skin supplies for those same properties. If these
        ' assignments came first, the skin could overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Multilingual Latin-2)"
        ' When a RadComboBox has this item selected, it reports the Value, not the Text, as its
        ' selected value. The label is only for display.
        ctrl.Value = "IBM870"
        ' In every builder the ToolTip is "CodePage = " followed by the exact Value string.
        ' Editing a Value without editing the ToolTip leaves the two out of step.
        ctrl.ToolTip = "CodePage = IBM870"
        ' The array always has the same layout: the item, Nothing, two integers, then False. Only
        ' the two integers change from builder to builder, and they are passed on unchanged.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157745, 111, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Built exactly like the Multilingual Latin-2 entry above. Only the label, the encoding name
    ''' and the two trace integers differ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control737() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Spain)"
        ctrl.Value = "IBM284"
        ctrl.ToolTip = "CodePage = IBM284"
        ' When adding an entry modelled on this one, copy the array layout and not these
        ' particular integers, since each builder carries its own pair.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157890, 96, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Euro label extends the Spain label, but the Values IBM284 and IBM01145 share no common
    ''' form. Only the Value separates the two entries.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control738() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Spain-Euro)"
        ctrl.Value = "IBM01145"
        ctrl.ToolTip = "CodePage = IBM01145"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158020, 105, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' This Value contains a hyphen, unlike the IBM names around it. It is stored exactly as
    ''' written, because nothing here validates or normalizes encoding names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control739() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Thai)"
        ' The ToolTip rule gives "CodePage = IBM-Thai" here, hyphen included.
        ctrl.Value = "IBM-Thai"
        ctrl.ToolTip = "CodePage = IBM-Thai"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158159, 99, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern with the Turkish Latin-5 label. The label carries extra detail that the Value
    ''' IBM1026 does not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control740() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Turkish Latin-5)"
        ctrl.Value = "IBM1026"
        ctrl.ToolTip = "CodePage = IBM1026"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158292, 108, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Separate from the Turkish Latin-5 entry above: the labels differ by one word, and the Values
    ''' are IBM905 and IBM1026.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control741() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Turkish)"
        ctrl.Value = "IBM905"
        ctrl.ToolTip = "CodePage = IBM905"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158434, 98, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' UK entry, paired with the UK-Euro entry that follows, in the same way the Spain and
    ''' US-Canada entries are paired.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control742() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (UK)"
        ctrl.Value = "IBM285"
        ctrl.ToolTip = "CodePage = IBM285"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158566, 93, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Euro counterpart of the UK entry. Its Value has the five-digit IBM0 form, while the UK
    ''' entry's Value does not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control743() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (UK-Euro)"
        ctrl.Value = "IBM01146"
        ctrl.ToolTip = "CodePage = IBM01146"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158693, 102, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Value keeps its leading zero ("IBM037"). Any code comparing selected values must match
    ''' this string as written, not a number.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control744() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (US-Canada)"
        ctrl.Value = "IBM037"
        ctrl.ToolTip = "CodePage = IBM037"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158829, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Euro counterpart of the US-Canada entry, with the same five-digit IBM0 Value form as the
    ''' other Euro entries.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control745() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (US-Canada-Euro)"
        ctrl.Value = "IBM01140"
        ctrl.ToolTip = "CodePage = IBM01140"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158963, 109, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' This entry has the same label, "IBM Latin-1", as the next builder. Only the Value and
    ''' ToolTip distinguish them: IBM01047 here, IBM00924 there. A user sees two identical labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control746() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM Latin-1"
        ctrl.Value = "IBM01047"
        ctrl.ToolTip = "CodePage = IBM01047"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 159106, 93, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second "IBM Latin-1" entry. It differs from the one above only in Value, ToolTip and trace
    ''' integers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control747() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM Latin-1"
        ctrl.Value = "IBM00924"
        ctrl.ToolTip = "CodePage = IBM00924"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 159233, 93, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text, Value and ToolTip here are identical to the builder for control750. Only the trace
    ''' integers differ, so both items report ibm861 as their selected value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control748() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (DOS)"
        ' This Value is lowercase ("ibm861"), while the EBCDIC entries use uppercase "IBM". A
        ' case-sensitive comparison treats the two styles differently.
        ctrl.Value = "ibm861"
        ctrl.ToolTip = "CodePage = ibm861"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 159360, 93, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Value uses the x-cp prefix followed by digits ("x-cp20003"), a different naming style
    ''' from the IBM-prefixed entries.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control749() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM5550 Taiwan"
        ctrl.Value = "x-cp20003"
        ctrl.ToolTip = "CodePage = x-cp20003"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 159487, 98, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same strings as the control748 builder: "Icelandic (DOS)", "ibm861" and the matching
    ''' ToolTip.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control750() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (DOS)"
        ctrl.Value = "ibm861"
        ctrl.ToolTip = "CodePage = ibm861"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 159619, 93, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Mac entry for the same language as the DOS entries above. Its Value "x-mac-icelandic"
    ''' follows the x-mac- prefix style also used by the Japanese Mac entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control751() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (Mac)"
        ctrl.Value = "x-mac-icelandic"
        ctrl.ToolTip = "CodePage = x-mac-icelandic"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 159746, 111, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' This and the following nine builders form the ISCII group. Each Value is "x-iscii-" plus a
    ''' two-letter suffix; for example, Assamese gives "x-iscii-as" and a ToolTip of "CodePage =
    ''' x-iscii-as".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control752() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Assamese"
        ctrl.Value = "x-iscii-as"
        ctrl.ToolTip = "CodePage = x-iscii-as"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 159891, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' ISCII entry with suffix "be". The suffix is the only part of the Value that changes within
    ''' the group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control753() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Bengali"
        ctrl.Value = "x-iscii-be"
        ctrl.ToolTip = "CodePage = x-iscii-be"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160025, 99, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' ISCII entry with suffix "de". It is built with the same five steps as every other builder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control754() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Devanagari"
        ctrl.Value = "x-iscii-de"
        ctrl.ToolTip = "CodePage = x-iscii-de"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160158, 102, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' ISCII entry with suffix "gu".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control755() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Gujarati"
        ctrl.Value = "x-iscii-gu"
        ctrl.ToolTip = "CodePage = x-iscii-gu"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160294, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' ISCII entry with suffix "ka". The label and the suffix change together; the rest of the body
    ''' is unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control756() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Kannada"
        ctrl.Value = "x-iscii-ka"
        ctrl.ToolTip = "CodePage = x-iscii-ka"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160428, 99, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' ISCII entry with suffix "ma".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control757() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Malayalam"
        ctrl.Value = "x-iscii-ma"
        ctrl.ToolTip = "CodePage = x-iscii-ma"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160561, 101, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' ISCII entry with suffix "or".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control758() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Oriya"
        ctrl.Value = "x-iscii-or"
        ctrl.ToolTip = "CodePage = x-iscii-or"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160696, 97, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' ISCII entry with suffix "pa".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control759() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Punjabi"
        ctrl.Value = "x-iscii-pa"
        ctrl.ToolTip = "CodePage = x-iscii-pa"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160827, 99, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' ISCII entry with suffix "ta".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control760() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Tamil"
        ctrl.Value = "x-iscii-ta"
        ctrl.ToolTip = "CodePage = x-iscii-ta"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160960, 97, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Last of the ten ISCII builders, with suffix "te". The next builder returns to a different
    ''' naming style.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control761() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Telugu"
        ctrl.Value = "x-iscii-te"
        ctrl.ToolTip = "CodePage = x-iscii-te"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161091, 98, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The label names a standard, while the Value uses the x-cp digit form ("x-cp20269").
    ''' Selected-value code therefore sees "x-cp20269", not "ISO-6937".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control762() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISO-6937"
        ctrl.Value = "x-cp20269"
        ctrl.ToolTip = "CodePage = x-cp20269"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161223, 92, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Value is lowercase "euc-jp". The next builder's Value differs only in letter case.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control763() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (EUC)"
        ctrl.Value = "euc-jp"
        ctrl.ToolTip = "CodePage = euc-jp"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161349, 92, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Value "EUC-JP" matches the previous entry's "euc-jp" apart from case. A case-insensitive
    ''' comparison finds the two equal; a case-sensitive one does not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control764() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS 0208-1990 and 0212-1990)"
        ctrl.Value = "EUC-JP"
        ctrl.ToolTip = "CodePage = EUC-JP"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161475, 116, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' First of two entries whose Value is "iso-2022-jp". The selected value alone cannot tell this
    ''' entry from the next one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control765() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS)"
        ctrl.Value = "iso-2022-jp"
        ctrl.ToolTip = "CodePage = iso-2022-jp"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161625, 102, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Shares the Value "iso-2022-jp" and the same ToolTip with the entry above. Only the label and
    ''' the trace integers differ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control766() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS-Allow 1 byte Kana - SO/SI)"
        ctrl.Value = "iso-2022-jp"
        ctrl.ToolTip = "CodePage = iso-2022-jp"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161761, 128, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Value "csISO2022JP" uses a cs prefix, unlike the lowercase iso-2022-jp entries above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control767() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS-Allow 1 byte Kana)"
        ctrl.Value = "csISO2022JP"
        ctrl.ToolTip = "CodePage = csISO2022JP"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161923, 120, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Value "x-mac-japanese" follows the same x-mac- prefix style as the Icelandic Mac entry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control768() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (Mac)"
        ctrl.Value = "x-mac-japanese"
        ctrl.ToolTip = "CodePage = x-mac-japanese"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162077, 108, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Value contains an underscore ("shift_jis"). It is kept exactly as written.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control769() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (Shift-JIS)"
        ctrl.Value = "shift_jis"
        ctrl.ToolTip = "CodePage = shift_jis"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162219, 104, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' The plain "Korean" label carries the Value "ks_c_5601-1987", which mixes underscores and a
    ''' hyphen. The ToolTip repeats it unchanged after "CodePage = ".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control770() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean"
        ctrl.Value = "ks_c_5601-1987"
        ctrl.ToolTip = "CodePage = ks_c_5601-1987"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162357, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' One of four Korean entries. Each has a different Value: ks_c_5601-1987, euc-kr, iso-2022-kr
    ''' and Johab.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control771() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (EUC)"
        ctrl.Value = "euc-kr"
        ctrl.ToolTip = "CodePage = euc-kr"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162491, 90, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Korean ISO entry. Its Value follows the iso-2022 pattern of the Japanese JIS entries, with a
    ''' "kr" ending.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control772() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (ISO)"
        ctrl.Value = "iso-2022-kr"
        ctrl.ToolTip = "CodePage = iso-2022-kr"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162615, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Last builder in this part of the class. The Value "Johab" is mixed case and has no prefix,
    ''' and the ToolTip rule gives "CodePage = Johab".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control773() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (Johab)"
        ctrl.Value = "Johab"
        ctrl.ToolTip = "CodePage = Johab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162749, 90, False})
        Return ctrl
    End Function

End Class
End Namespace
