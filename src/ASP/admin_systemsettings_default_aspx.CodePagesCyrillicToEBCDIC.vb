' Builds the combo-box entries for a list of character encodings on the system settings admin
' page, from "Cyrillic (Mac)" through "IBM EBCDIC (Korean Extended)", with one function per entry.
' Every function runs the same fixed sequence: create a new RadComboBoxItem, apply the page's
' stylesheet skin, set Text to the label the user sees, set Value to the encoding name, and set
' ToolTip to "CodePage = " followed by that same name. It then passes the finished item to
' __PageInspector_SetTraceData and returns it. The functions share no state and none calls
' another, so they can run in any order. Each call yields a fresh item, and no function here adds
' its item to any control.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control698 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control698() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Until the item is returned, this local is the only reference to it; no field of the
        ' class stores it.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' ApplyStyleSheetSkin runs before any property is assigned, so skin values are laid down
        ' first and the explicit Text, Value and ToolTip below override them; moving this call
        ' after the assignments would let the skin overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text is only the displayed label, while Value holds the encoding name, so the two can
        ' differ completely in wording, as "Cyrillic (Mac)" against "x-mac-cyrillic" here.
        __ctrl.Text = "Cyrillic (Mac)"
        __ctrl.Value = "x-mac-cyrillic"
        ' The ToolTip is the literal prefix "CodePage = " plus the same string as Value, giving
        ' "CodePage = x-mac-cyrillic"; nothing links the two at run time, so editing one without
        ' the other leaves them out of step.
        __ctrl.ToolTip = "CodePage = x-mac-cyrillic"

        ' This call comes after all three properties are set, so it receives the item in its final
        ' state; the trailing arguments are Nothing, two integer literals unique to this entry,
        ' and False.
        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             152508, _
             108, _
             False)

        ' A new instance is created on every call, so calling this function twice gives two
        ' distinct items whose properties are equal.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control699 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control699() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied first here too, so the explicit assignments that follow take
        ' precedence over skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Cyrillic (Windows)"
        ' Value "windows-1251" pairs with the label "Cyrillic (Windows)", using the same
        ' label-versus-name split as the Mac entry above.
        __ctrl.Value = "windows-1251"
        ' The ToolTip repeats the Value after the fixed prefix: "CodePage = windows-1251".
        __ctrl.ToolTip = "CodePage = windows-1251"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             152650, _
             108, _
             False)

        ' The caller receives a fully populated item and decides what to do with it.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control700 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control700() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The label names Estonian, while the Value is the general name "iso-8859-13"; Text and
        ' Value are independent literals.
        __ctrl.Text = "Estonian (ISO)"
        __ctrl.Value = "iso-8859-13"
        ' Gives "CodePage = iso-8859-13", matching the Value character for character.
        __ctrl.ToolTip = "CodePage = iso-8859-13"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             152792, _
             102, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control701 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control701() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text "Europa" and Value "x-Europa" differ only by the "x-" prefix, and only the Value
        ' form appears in the ToolTip.
        __ctrl.Text = "Europa"
        __ctrl.Value = "x-Europa"
        ' The ToolTip reads "CodePage = x-Europa", the same prefix-plus-Value pattern as every
        ' entry in this class.
        __ctrl.ToolTip = "CodePage = x-Europa"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             152928, _
             88, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control702 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control702() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "French Canadian (DOS)"
        ' The Value "IBM863" is written in uppercase; values are kept exactly as written, and this
        ' class applies no case normalisation.
        __ctrl.Value = "IBM863"
        ' The ToolTip carries the same uppercase form: "CodePage = IBM863".
        __ctrl.ToolTip = "CodePage = IBM863"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             153050, _
             99, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control703 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control703() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "German (IA5)"
        ' Value "x-IA5-German" has mixed case, and the ToolTip below copies it unchanged.
        __ctrl.Value = "x-IA5-German"
        ' The result is "CodePage = x-IA5-German".
        __ctrl.ToolTip = "CodePage = x-IA5-German"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             153183, _
             102, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control704 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control704() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek (DOS)"
        ' This Value is lowercase "ibm737", while others such as "IBM863" are uppercase, so a
        ' case-sensitive string comparison between values from different entries would treat the
        ' prefixes as different.
        __ctrl.Value = "ibm737"
        ' The ToolTip keeps the lowercase form: "CodePage = ibm737".
        __ctrl.ToolTip = "CodePage = ibm737"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             153319, _
             89, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control705 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control705() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek (ISO)"
        ' Value "iso-8859-7" goes with the label "Greek (ISO)"; it is one of several ISO entries
        ' that differ only in the trailing number.
        __ctrl.Value = "iso-8859-7"
        ' The ToolTip becomes "CodePage = iso-8859-7".
        __ctrl.ToolTip = "CodePage = iso-8859-7"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             153442, _
             97, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control706 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control706() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek (Mac)"
        ' The Mac Greek entry uses the "x-mac-" form seen in the Cyrillic Mac entry: Value
        ' "x-mac-greek".
        __ctrl.Value = "x-mac-greek"
        ' Gives "CodePage = x-mac-greek".
        __ctrl.ToolTip = "CodePage = x-mac-greek"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             153573, _
             99, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control707 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control707() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek (Windows)"
        ' Value "windows-1253" belongs to the label "Greek (Windows)"; the Windows entries differ
        ' only in their trailing digits.
        __ctrl.Value = "windows-1253"
        ' Gives "CodePage = windows-1253".
        __ctrl.ToolTip = "CodePage = windows-1253"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             153706, _
             105, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control708 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control708() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Greek, Modern (DOS)"
        ' Lowercase "ibm869" again, like "ibm737"; the casing is kept exactly as typed.
        __ctrl.Value = "ibm869"
        ' The ToolTip repeats it: "CodePage = ibm869".
        __ctrl.ToolTip = "CodePage = ibm869"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             153845, _
             97, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control709 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control709() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hebrew (DOS)"
        ' Value "DOS-862" uses a "DOS-" prefix rather than "IBM" or "ibm", so values do not share
        ' one naming scheme.
        __ctrl.Value = "DOS-862"
        ' Gives "CodePage = DOS-862".
        __ctrl.ToolTip = "CodePage = DOS-862"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             153976, _
             92, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control710 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control710() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hebrew (ISO-Logical)"
        ' "iso-8859-8-I" differs from the next entry's "iso-8859-8" only by the "-I" suffix, and
        ' the labels tell them apart as Logical and Visual; the two values are distinct strings
        ' and must not be merged.
        __ctrl.Value = "iso-8859-8-I"
        ' The ToolTip keeps the suffix: "CodePage = iso-8859-8-I".
        __ctrl.ToolTip = "CodePage = iso-8859-8-I"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             154102, _
             110, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control711 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control711() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hebrew (ISO-Visual)"
        ' The Visual entry's Value is the shorter "iso-8859-8", without the "-I" of the Logical
        ' entry just above.
        __ctrl.Value = "iso-8859-8"
        ' Gives "CodePage = iso-8859-8".
        __ctrl.ToolTip = "CodePage = iso-8859-8"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             154246, _
             105, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control712 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control712() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hebrew (Mac)"
        ' The Mac Hebrew entry follows the "x-mac-" pattern: Value "x-mac-hebrew".
        __ctrl.Value = "x-mac-hebrew"
        ' Gives "CodePage = x-mac-hebrew".
        __ctrl.ToolTip = "CodePage = x-mac-hebrew"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             154385, _
             102, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control713 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control713() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hebrew (Windows)"
        ' Value "windows-1255" goes with "Hebrew (Windows)".
        __ctrl.Value = "windows-1255"
        ' Gives "CodePage = windows-1255".
        __ctrl.ToolTip = "CodePage = windows-1255"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             154521, _
             106, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control714 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control714() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' This starts a run of labels beginning "IBM EBCDIC (" that continues to the end of the
        ' class; their Values use several forms, such as "IBM420", "cp1025" and
        ' "x-EBCDIC-KoreanExtended".
        __ctrl.Text = "IBM EBCDIC (Arabic)"
        __ctrl.Value = "IBM420"
        ' Gives "CodePage = IBM420".
        __ctrl.ToolTip = "CodePage = IBM420"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             154661, _
             97, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control715 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control715() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text "IBM EBCDIC (Cyrillic Russian)" is paired with Value "IBM880".
        __ctrl.Text = "IBM EBCDIC (Cyrillic Russian)"
        __ctrl.Value = "IBM880"
        ' Gives "CodePage = IBM880".
        __ctrl.ToolTip = "CodePage = IBM880"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             154792, _
             107, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control716 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control716() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"
        ' This Value uses the lowercase "cp" form, "cp1025", instead of "IBM"; the ToolTip below
        ' copies it unchanged.
        __ctrl.Value = "cp1025"
        ' Gives "CodePage = cp1025".
        __ctrl.ToolTip = "CodePage = cp1025"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             154933, _
             117, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control717 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control717() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Denmark-Norway)"
        ' Value "IBM277" belongs to the plain Denmark-Norway label; the next entry, labelled
        ' "-Euro", uses the unrelated-looking Value "IBM01142".
        __ctrl.Value = "IBM277"
        ' Gives "CodePage = IBM277".
        __ctrl.ToolTip = "CodePage = IBM277"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             155084, _
             105, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control718 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control718() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Denmark-Norway-Euro)"
        ' The Euro variant's Value "IBM01142" shares no digits with "IBM277", so the pairing
        ' exists only in the labels.
        __ctrl.Value = "IBM01142"
        ' Gives "CodePage = IBM01142".
        __ctrl.ToolTip = "CodePage = IBM01142"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             155223, _
             114, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control719 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control719() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Finland-Sweden)"
        ' Value "IBM278" for the plain Finland-Sweden label; its Euro counterpart follows.
        __ctrl.Value = "IBM278"
        ' Gives "CodePage = IBM278".
        __ctrl.ToolTip = "CodePage = IBM278"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             155371, _
             105, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control720 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control720() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Finland-Sweden-Euro)"
        ' Value "IBM01143" for "IBM EBCDIC (Finland-Sweden-Euro)".
        __ctrl.Value = "IBM01143"
        ' Gives "CodePage = IBM01143".
        __ctrl.ToolTip = "CodePage = IBM01143"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             155510, _
             114, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control721 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control721() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (France)"
        ' Value "IBM297" for the plain France label.
        __ctrl.Value = "IBM297"
        ' Gives "CodePage = IBM297".
        __ctrl.ToolTip = "CodePage = IBM297"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             155658, _
             97, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control722 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control722() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (France-Euro)"
        ' Value "IBM01147" for "IBM EBCDIC (France-Euro)".
        __ctrl.Value = "IBM01147"
        ' Gives "CodePage = IBM01147".
        __ctrl.ToolTip = "CodePage = IBM01147"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             155789, _
             106, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control723 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control723() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Germany)"
        ' Value "IBM273" for the plain Germany label.
        __ctrl.Value = "IBM273"
        ' Gives "CodePage = IBM273".
        __ctrl.ToolTip = "CodePage = IBM273"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             155929, _
             98, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control724 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control724() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Germany-Euro)"
        ' Value "IBM01141" for "IBM EBCDIC (Germany-Euro)".
        __ctrl.Value = "IBM01141"
        ' Gives "CodePage = IBM01141".
        __ctrl.ToolTip = "CodePage = IBM01141"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             156061, _
             107, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control725 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control725() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Greek Modern)"
        ' The label "IBM EBCDIC (Greek Modern)" is paired with the lowercase "cp875", not an "IBM"
        ' name.
        __ctrl.Value = "cp875"
        ' Gives "CodePage = cp875".
        __ctrl.ToolTip = "CodePage = cp875"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             156202, _
             101, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control726 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control726() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Greek)"
        ' The plain "IBM EBCDIC (Greek)" label is a different entry with Value "IBM423", distinct
        ' from the "cp875" entry above.
        __ctrl.Value = "IBM423"
        ' Gives "CodePage = IBM423".
        __ctrl.ToolTip = "CodePage = IBM423"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             156337, _
             96, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control727 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control727() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Hebrew)"
        ' Value "IBM424" for "IBM EBCDIC (Hebrew)".
        __ctrl.Value = "IBM424"
        ' Gives "CodePage = IBM424".
        __ctrl.ToolTip = "CodePage = IBM424"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             156467, _
             97, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control728 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control728() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Icelandic)"
        ' Value "IBM871" for the plain Icelandic label; its Euro counterpart follows.
        __ctrl.Value = "IBM871"
        ' Gives "CodePage = IBM871".
        __ctrl.ToolTip = "CodePage = IBM871"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             156598, _
             100, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control729 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control729() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Icelandic-Euro)"
        ' Value "IBM01149" for "IBM EBCDIC (Icelandic-Euro)".
        __ctrl.Value = "IBM01149"
        ' Gives "CodePage = IBM01149".
        __ctrl.ToolTip = "CodePage = IBM01149"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             156732, _
             109, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control730 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control730() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (International)"
        ' Value "IBM500" for "IBM EBCDIC (International)".
        __ctrl.Value = "IBM500"
        ' Gives "CodePage = IBM500".
        __ctrl.ToolTip = "CodePage = IBM500"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             156875, _
             104, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control731 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control731() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (International-Euro)"
        ' Value "IBM01148" for "IBM EBCDIC (International-Euro)".
        __ctrl.Value = "IBM01148"
        ' Gives "CodePage = IBM01148".
        __ctrl.ToolTip = "CodePage = IBM01148"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             157013, _
             113, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control732 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control732() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Italy)"
        ' Value "IBM280" for the plain Italy label.
        __ctrl.Value = "IBM280"
        ' Gives "CodePage = IBM280".
        __ctrl.ToolTip = "CodePage = IBM280"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             157160, _
             96, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control733 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control733() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Italy-Euro)"
        ' Value "IBM01144" for "IBM EBCDIC (Italy-Euro)".
        __ctrl.Value = "IBM01144"
        ' Gives "CodePage = IBM01144".
        __ctrl.ToolTip = "CodePage = IBM01144"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             157290, _
             105, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control734 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control734() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Japanese katakana)"
        ' Value "IBM290" for "IBM EBCDIC (Japanese katakana)".
        __ctrl.Value = "IBM290"
        ' Gives "CodePage = IBM290".
        __ctrl.ToolTip = "CodePage = IBM290"

        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             157429, _
             108, _
             False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control735 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control735() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The same skin-first order holds for this last entry, so its explicit properties override
        ' any skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "IBM EBCDIC (Korean Extended)"
        ' This is the longest Value in the class, "x-EBCDIC-KoreanExtended", and it is stored
        ' exactly as written, mixed case included.
        __ctrl.Value = "x-EBCDIC-KoreanExtended"
        ' The prefix plus Value gives "CodePage = x-EBCDIC-KoreanExtended"; like every ToolTip
        ' here, it must be edited along with the Value.
        __ctrl.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"

        ' As in every other function, the trace call receives the completed item, Nothing, this
        ' entry's own pair of integer literals, and False.
        Me.__PageInspector_SetTraceData( _
             __ctrl, _
             Nothing, _
             157571, _
             140, _
             False)

        ' Like the rest, this returns a new, unattached item on every call.
        Return __ctrl

    End Function

End Class
End Namespace
