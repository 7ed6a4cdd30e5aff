' Builds the last two tabs of the admin system-settings page (usage tracking and user acceptance
' policy), the tab container that holds all eighteen page views, the Save and Save & Close links,
' and four required-field validators. Control flows top-down: __BuildControlRadMultiPage1 calls
' each page-view builder in turn, and each page-view builder calls the builders for its literals
' and child controls. Each builder creates a control, stores it in the matching page field,
' applies the page's style-sheet skin, and sets its own properties. It then adds children through
' IParserAccessor.AddParsedSubObject and records trace data before returning the control. Because
' children render in the order they are added, the call order fixes both the markup order and the
' tab order. HTML tags are split across sibling literals, so each opening literal must stay paired
' with its closing literal around the controls it wraps.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the padded div of the usage-tracking tab: an opening literal, the
    ''' TrackingCodePosition radio list, a middle literal, the editor div and a closing literal,
    ''' added in that order so they render in that order inside the div.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlUsageTrackingDIV() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        ' The page field is assigned here, before any children are built, so the rest of the class
        ' reaches this div through UsageTrackingDIV once this builder has run.
        UsageTrackingDIV = div
        div.ID = "UsageTrackingDIV"
        ' IAttributeAccessor writes the style attribute as raw text, so it is rendered verbatim on
        ' the div tag rather than through a typed style collection.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "padding: 10px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control1007()
        Dim positionList As RadioButtonList
        Dim middleLiteral As LiteralControl
        Dim editorDiv As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        ' AddParsedSubObject appends to the div's children in call order; swapping two of the
        ' calls below swaps their rendered position.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        ' __BuildControlTrackingCodePosition returns the RadioButtonList that sits between the
        ' opening and middle literals.
        positionList = __BuildControlTrackingCodePosition()
        parser.AddParsedSubObject(positionList)
        middleLiteral = __BuildControl__control1013()
        parser.AddParsedSubObject(middleLiteral)
        editorDiv = __BuildControleditor()
        parser.AddParsedSubObject(editorDiv)
        closingLiteral = __BuildControl__control1014()
        parser.AddParsedSubObject(closingLiteral)
        ' The built control, Nothing, two fixed integers and a flag go into a five-element array
        ' handed to __PageInspector_SetTraceData. The same step closes every builder in this file
        ' except the CSS-file one. Across this file the last element is True for each
        ' LiteralControl and False for each other control.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = div
        traceData(1) = Nothing
        traceData(2) = 208502
        traceData(3) = 1304
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = div
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal that follows the usage-tracking div inside its page view, keeping the
    ''' line break and indentation in the rendered HTML.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1015() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 209806
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the usage-tracking page view; __BuildControlUsageTrackingDIV is called between its
    ''' opening and closing literals, so the whole tab's markup sits inside this RadPageView.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlUsageTrackingPage() As RadPageView
        Dim result As RadPageView
        Dim pageView As New RadPageView()
        UsageTrackingPage = pageView
        ' ApplyStyleSheetSkin runs before ID and the other properties are set, so any value
        ' assigned afterwards overrides what the theme skin supplied; every builder here that
        ' calls it keeps this order.
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "UsageTrackingPage"
        Dim openingLiteral As LiteralControl = __BuildControl__control1006()
        Dim trackingDiv As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(openingLiteral)
        trackingDiv = __BuildControlUsageTrackingDIV()
        parser.AddParsedSubObject(trackingDiv)
        closingLiteral = __BuildControl__control1015()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = pageView
        traceData(1) = Nothing
        traceData(2) = 208421
        traceData(3) = 1425
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = pageView
        Return result
    End Function

    ''' <summary>
    ''' Separator text between the usage-tracking and user-acceptance-policy page views; it holds
    ''' only HTML comments and whitespace, so it has no visible effect but marks the boundary in the
    ''' page source.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1016() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Usage Tracking Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 209846
        traceData(3) = 138
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Opening markup of the policy tab: it starts a padded div, a table, a row and a cell and
    ''' leaves all four open. The combo box added right after therefore lands inside that cell, and
    ''' __BuildControl__control1022 must follow to close them.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1017() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    User Acceptance Policies can be applied globally to all Users of Passwordstate. Please specify appropriate options below:" & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                    <table cellpadding=""0"" cellspacing = ""0"" border = ""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 350px;"">" & vbCrLf & "                        User Acceptance Policy Option<span class=""requiredField"">*</span>" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 210033
        traceData(3) = 528
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' First dropdown option: Text is what the user sees, while Value "No Policy" is what
    ''' SelectedValue yields on the server, so the label can change without changing the stored
    ''' value.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1019() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "No Policy Required"
        item.Value = "No Policy"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 210704
        traceData(3) = 71
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Second option, shown as the mandatory-per-session choice, with Value "Mandatory".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1020() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Mandatory for Each New Session"
        item.Value = "Mandatory"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 210805
        traceData(3) = 89
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Third option, shown as the acceptance-required choice, with Value "Acceptance".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1021() As RadComboBoxItem
        Dim result As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Acceptance Required"
        item.Value = "Acceptance"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 210924
        traceData(3) = 79
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Fills the passed item collection with the three policy options. Items are displayed and
    ''' indexed in the order added, so "No Policy" is index 0, "Mandatory" index 1 and "Acceptance"
    ''' index 2.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1018(ByVal __ctrl As RadComboBoxItemCollection)
        Dim noPolicyItem As RadComboBoxItem = __BuildControl__control1019()
        __ctrl.Add(noPolicyItem)
        Dim mandatoryItem As RadComboBoxItem = __BuildControl__control1020()
        __ctrl.Add(mandatoryItem)
        Dim acceptanceItem As RadComboBoxItem = __BuildControl__control1021()
        __ctrl.Add(acceptanceItem)
    End Sub

    ''' <summary>
    ''' Builds the policy dropdown with a fixed 265-pixel width, then populates its Items through
    ''' __BuildControl__control1018 so the options belong to this combo.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlUAPComboBox() As RadComboBox
        Dim result As RadComboBox
        Dim combo As New RadComboBox()
        UAPComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "UAPComboBox"
        ' Skin is set after ApplyStyleSheetSkin, so "Metro" wins over any skin value that came
        ' from the theme.
        combo.Skin = "Metro"
        Dim width As New Unit(265.0, UnitType.Pixel)
        combo.Width = width
        __BuildControl__control1018(combo.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 210561
        traceData(3) = 524
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = combo
        Return result
    End Function

    ''' <summary>
    ''' Closes the cell, row and table opened by __BuildControl__control1017, then writes the bold
    ''' heading that sits directly above the editor.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1022() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>                   " & vbCrLf & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    <strong>User Acceptance Policy</strong><br />" & vbCrLf & "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 211085
        traceData(3) = 230
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' The only builder here that records no trace data; it returns a plain settings object whose
    ''' Value is an application-relative path, with "~/" resolving against the site root.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1024() As EditorCssFile
        Dim result As EditorCssFile
        Dim cssFile As New EditorCssFile()
        cssFile.Value = "~/App_Themes/EditorContentArea.css"
        result = cssFile
        Return result
    End Function

    ''' <summary>
    ''' Adds exactly one stylesheet to the collection passed in, which __BuildControlRadEditor1
    ''' supplies as the editor's CssFiles.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1023(ByVal __ctrl As EditorCssFileCollection)
        Dim cssFile As EditorCssFile = __BuildControl__control1024()
        __ctrl.Add(cssFile)
    End Sub

    ''' <summary>
    ''' Builds the rich-text editor for the policy text: full width of its container, 330 pixels
    ''' high, Metro skin, and a toolbar read from an XML tools file.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadEditor1() As RadEditor
        Dim result As RadEditor
        Dim editor As New RadEditor()
        RadEditor1 = editor
        editor.ApplyStyleSheetSkin(Me)
        editor.ID = "RadEditor1"
        editor.Skin = "Metro"
        ' One Unit variable is reused, first as 100 percent for Width and then as 330 pixels for
        ' Height. Unit is a structure, so reassigning it leaves the width already set unchanged.
        Dim size As New Unit(100.0, UnitType.Percentage)
        editor.Width = size
        size = New Unit(330.0, UnitType.Pixel)
        editor.Height = size
        ' With Br mode, pressing Enter in the editor inserts a line-break tag instead of starting
        ' a new paragraph.
        editor.NewLineMode = EditorNewLineModes.Br
        editor.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        editor.ToolbarMode = EditorToolbarMode.[Default]
        ' Pasted content loses its formatting except for line breaks, so text copied from
        ' documents keeps its line structure but not its fonts or styles.
        editor.StripFormattingOnPaste = EditorStripFormattingOptions.AllExceptNewLines
        DirectCast(editor, IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")
        ' Populating the editor's CssFiles makes its content area use the stylesheet from
        ' __BuildControl__control1024.
        __BuildControl__control1023(editor.CssFiles)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = editor
        traceData(1) = Nothing
        traceData(2) = 211315
        traceData(3) = 490
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = editor
        Return result
    End Function

    ''' <summary>
    ''' Closes the padded div opened by __BuildControl__control1017, ending the policy tab's markup.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1025() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 211805
        traceData(3) = 46
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the user-acceptance-policy page view. Its five children must stay in this order
    ''' because the literals open and close the div and table that hold the combo and the editor.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlUAPPage() As RadPageView
        Dim result As RadPageView
        Dim pageView As New RadPageView()
        UAPPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "UAPPage"
        Dim openingLiteral As LiteralControl = __BuildControl__control1017()
        Dim policyCombo As RadComboBox
        Dim middleLiteral As LiteralControl
        Dim policyEditor As RadEditor
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(openingLiteral)
        ' The combo is added right after the opening literal so it renders inside the open table
        ' cell; the editor comes after the heading literal so the heading appears above it.
        policyCombo = __BuildControlUAPComboBox()
        parser.AddParsedSubObject(policyCombo)
        middleLiteral = __BuildControl__control1022()
        parser.AddParsedSubObject(middleLiteral)
        policyEditor = __BuildControlRadEditor1()
        parser.AddParsedSubObject(policyEditor)
        closingLiteral = __BuildControl__control1025()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = pageView
        traceData(1) = Nothing
        traceData(2) = 209984
        traceData(3) = 1889
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = pageView
        Return result
    End Function

    ''' <summary>
    ''' Trailing literal after the policy page view; it closes the run of page views with an HTML
    ''' comment and indentation.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1026() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of User Acceptance Policy Tab -->" & vbCrLf & "            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 211873
        traceData(3) = 74
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the tab container that holds all eighteen page views, each preceded by its own
    ''' separator literal, with one final literal after the last view.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadMultiPage1() As RadMultiPage
        Dim result As RadMultiPage
        Dim multiPage As New RadMultiPage()
        RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        ' SelectedIndex 0 shows the first page view on first render, and page views are added in
        ' the order below, so moving a builder call changes which tab opens first.
        multiPage.SelectedIndex = 0
        Dim parser As IParserAccessor
        ' A fixed width of 1193 pixels, close to the 1195-pixel footer div opened by
        ' __BuildControl__control1027, so the tabs and the save links line up.
        Dim width As New Unit(1193.0, UnitType.Pixel)
        multiPage.Width = width
        multiPage.CssClass = "multiPage"
        ' Each literal is added immediately before its page view, and __BuildControl__control1026
        ' comes last, giving nineteen literals around eighteen views.
        Dim literal0 As LiteralControl = __BuildControl__control68()
        parser = multiPage
        parser.AddParsedSubObject(literal0)
        Dim pageView0 As RadPageView = __BuildControlActiveDirectoryOptionsPage()
        parser.AddParsedSubObject(pageView0)
        Dim literal1 As LiteralControl = __BuildControl__control167()
        parser.AddParsedSubObject(literal1)
        Dim pageView1 As RadPageView = __BuildControlAllowedIPPage()
        parser.AddParsedSubObject(pageView1)
        Dim literal2 As LiteralControl = __BuildControl__control197()
        parser.AddParsedSubObject(literal2)
        Dim pageView2 As RadPageView = __BuildControlAPIKeyPage()
        parser.AddParsedSubObject(pageView2)
        Dim literal3 As LiteralControl = __BuildControl__control236()
        parser.AddParsedSubObject(literal3)
        Dim pageView3 As RadPageView = __BuildControlAuthenticationPage()
        parser.AddParsedSubObject(pageView3)
        Dim literal4 As LiteralControl = __BuildControl__control352()
        parser.AddParsedSubObject(literal4)
        Dim pageView4 As RadPageView = __BuildControlBrandingPage()
        parser.AddParsedSubObject(pageView4)
        Dim literal5 As LiteralControl = __BuildControl__control434()
        parser.AddParsedSubObject(literal5)
        Dim pageView5 As RadPageView = __BuildControlCheckUpdatesPage()
        parser.AddParsedSubObject(pageView5)
        Dim literal6 As LiteralControl = __BuildControl__control446()
        parser.AddParsedSubObject(literal6)
        Dim pageView6 As RadPageView = __BuildControlEmailOptionsPage()
        parser.AddParsedSubObject(pageView6)
        Dim literal7 As LiteralControl = __BuildControl__control489()
        parser.AddParsedSubObject(literal7)
        Dim pageView7 As RadPageView = __BuildControlFolderOptionsPage()
        parser.AddParsedSubObject(pageView7)
        Dim literal8 As LiteralControl = __BuildControl__control499()
        parser.AddParsedSubObject(literal8)
        Dim pageView8 As RadPageView = __BuildControlHighAvailabilityPage()
        parser.AddParsedSubObject(pageView8)
        Dim literal9 As LiteralControl = __BuildControl__control506()
        parser.AddParsedSubObject(literal9)
        Dim pageView9 As RadPageView = __BuildControlHostsPage()
        parser.AddParsedSubObject(pageView9)
        Dim literal10 As LiteralControl = __BuildControl__control533()
        parser.AddParsedSubObject(literal10)
        Dim pageView10 As RadPageView = __BuildControlMiscellaneousPage()
        parser.AddParsedSubObject(pageView10)
        Dim literal11 As LiteralControl = __BuildControl__control606()
        parser.AddParsedSubObject(literal11)
        Dim pageView11 As RadPageView = __BuildControlMobileAccessPage()
        parser.AddParsedSubObject(pageView11)
        Dim literal12 As LiteralControl = __BuildControl__control657()
        parser.AddParsedSubObject(literal12)
        Dim pageView12 As RadPageView = __BuildControlPasswordListOptionsPage()
        parser.AddParsedSubObject(pageView12)
        Dim literal13 As LiteralControl = __BuildControl__control902()
        parser.AddParsedSubObject(literal13)
        Dim pageView13 As RadPageView = __BuildControlPasswordOptionsPage()
        parser.AddParsedSubObject(pageView13)
        Dim literal14 As LiteralControl = __BuildControl__control980()
        parser.AddParsedSubObject(literal14)
        Dim pageView14 As RadPageView = __BuildControlPasswordResetPage()
        parser.AddParsedSubObject(pageView14)
        Dim literal15 As LiteralControl = __BuildControl__control996()
        parser.AddParsedSubObject(literal15)
        Dim pageView15 As RadPageView = __BuildControlProxyServerPage()
        parser.AddParsedSubObject(pageView15)
        Dim literal16 As LiteralControl = __BuildControl__control1005()
        parser.AddParsedSubObject(literal16)
        ' The last two page views are the ones built in this file; the separator from
        ' __BuildControl__control1016 sits between them and __BuildControl__control1026 follows
        ' the second.
        Dim pageView16 As RadPageView = __BuildControlUsageTrackingPage()
        parser.AddParsedSubObject(pageView16)
        Dim literal17 As LiteralControl = __BuildControl__control1016()
        parser.AddParsedSubObject(literal17)
        Dim pageView17 As RadPageView = __BuildControlUAPPage()
        parser.AddParsedSubObject(pageView17)
        Dim literal18 As LiteralControl = __BuildControl__control1026()
        parser.AddParsedSubObject(literal18)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = multiPage
        traceData(1) = Nothing
        traceData(2) = 27510
        traceData(3) = 184460
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = multiPage
        Return result
    End Function

    ''' <summary>
    ''' Opens a 1195-pixel-wide div and a right-floated inner div and leaves both open.
    ''' __BuildControl__control1031 holds the matching closing tags, so the save links placed
    ''' between them align to the right.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1027() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "        <div style=""width: 1195px; padding-top: 10px;"">" & vbCrLf & "        <div style=""float:right;"">" & vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 211970
        traceData(3) = 107
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Caption text for the Save link, added as the link's only child.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1028() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("Save")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 212208
        traceData(3) = 4
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the Save link. OnClientClick runs checkPageValid() in the browser and returns its
    ''' result, so a false result cancels the postback before the server is contacted.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim result As LinkButton
        Dim button As New LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        ' CausesValidation is False here but left at its default of True on SaveCloseButton, so of
        ' these two links only Save & Close triggers the page's server-side validators on
        ' postback.
        button.CausesValidation = False
        button.OnClientClick = "return checkPageValid()"
        Dim caption As LiteralControl = __BuildControl__control1028()
        ' The caption literal becomes the link's child control, and that child is what renders as
        ' the link text.
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(caption)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 212077
        traceData(3) = 152
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = button
        Return result
    End Function

    ''' <summary>
    ''' Whitespace literal placed between the two links.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1029() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 212229
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Caption for the second link; a LiteralControl writes its text unencoded, so the ampersand
    ''' goes to the output as-is.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1030() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl("Save & Close")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 212350
        traceData(3) = 12
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the Save &amp; Close link with the same CSS class and client-side check as
    ''' SaveButton. Because CausesValidation is not set here, server-side validation runs when it
    ''' posts back.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSaveCloseButton() As LinkButton
        Dim result As LinkButton
        Dim button As New LinkButton()
        SaveCloseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveCloseButton"
        button.CssClass = "stLink2"
        button.OnClientClick = "return checkPageValid()"
        Dim caption As LiteralControl = __BuildControl__control1030()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(caption)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 212239
        traceData(3) = 140
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = button
        Return result
    End Function

    ''' <summary>
    ''' Closes both divs opened by __BuildControl__control1027, then adds spacing below them.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1031() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        <br /><br />" & vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 212379
        traceData(3) = 64
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Validator for the control with ID "InactivityTimeout". That ID must resolve within the same
    ''' naming container at run time, or ASP.NET raises an error when the validator looks it up.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator3 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator3"
        validator.ControlToValidate = "InactivityTimeout"
        ' Display None renders nothing beside the field, so this ErrorMessage is visible only
        ' through a validation summary.
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Inactivity Time Out is a required field"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 212443
        traceData(3) = 209
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    ''' <summary>
    ''' Plain whitespace literal; __BuildControl__control1032 to __BuildControl__control1034 each
    ''' return one of these to separate the validators.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1032() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 212652
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Validator for "RemoteInactivityTimeout", built the same way as RequiredFieldValidator3 but
    ''' with its own message.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "RemoteInactivityTimeout"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Inactivity Time Out for Allowed IP Ranges is a required field"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 212662
        traceData(3) = 237
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1033() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 212899
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Validator for "AutoClearClipboard". An empty or whitespace-only value in that control fails
    ''' the check and makes Page.IsValid False after validation.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRequiredFieldValidator6() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator6 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator6"
        validator.ControlToValidate = "AutoClearClipboard"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Automatically Clear Clipboard is a required field"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 212909
        traceData(3) = 220
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1034() As LiteralControl
        Dim result As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 213129
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Validator for "AutoHidePasswords", created with Enabled set to False. While disabled it
    ''' emits no client check and does not count toward Page.IsValid, so it applies only after
    ''' Enabled is set to True.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRequiredFieldValidator7() As RequiredFieldValidator
        Dim result As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator7 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator7"
        validator.ControlToValidate = "AutoHidePasswords"
        validator.Display = ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Set Time is a required field"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 213139
        traceData(3) = 214
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = validator
        Return result
    End Function
End Class
End Namespace
