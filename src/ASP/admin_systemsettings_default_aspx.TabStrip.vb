' Creates controls for the system settings administration page: an AJAX manager and its settings
' list, a script block whose markup embeds that manager's client ID, the page heading, an
' eighteen-tab strip bound to a multipage, and the first Active Directory sync radio lists. Most
' builders create one control, store it in its page field when it has one, apply the stylesheet
' skin before setting properties, fill child collections through a helper, pass a five-slot array
' to __PageInspector_SetTraceData and return the control. Helpers call item builders in a fixed
' order, and that order is the order on the page. The script block renders late through a
' delegate, after RadAjaxManager1 has been assigned.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Fills the manager's AjaxSettings with eight settings, each built fresh by its own builder
    ''' and appended in this order. Adding, removing or reordering lines here changes the collection
    ''' the manager works from. It is called from __BuildControlRadAjaxManager1 after the manager's
    ''' ID has been assigned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting1 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control11()
        __ctrl.Add(setting1)
        Dim setting2 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control15()
        __ctrl.Add(setting2)
        Dim setting3 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control20()
        __ctrl.Add(setting3)
        Dim setting4 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control23()
        __ctrl.Add(setting4)
        Dim setting5 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control26()
        __ctrl.Add(setting5)
        Dim setting6 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control29()
        __ctrl.Add(setting6)
        Dim setting7 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control32()
        __ctrl.Add(setting7)
        Dim setting8 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control38()
        __ctrl.Add(setting8)
    End Sub

    ''' <summary>
    ''' Creates the page's AJAX manager. The field RadAjaxManager1 is assigned before anything else
    ''' so that __RenderRadScriptBlock1 can read its ClientID when the page renders.
    ''' ApplyStyleSheetSkin runs before the ID and other settings, so the explicit values below take
    ''' precedence over any skin values.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager = New Global.Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ctrl
        ' Skin first: any property set after this line replaces what the stylesheet skin supplied.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        ' AsyncPostBackTimeout goes in as the text 3600 through the control's IAttributeAccessor
        ' rather than through a typed property, so no numeric check happens at this point.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' The helper adds to the manager's own settings collection in place; nothing is returned
        ' or reassigned.
        __BuildControl__control10(ctrl.AjaxSettings)
        ' Trace record for __PageInspector_SetTraceData: slot 0 holds the new control, slot 1
        ' Nothing, slots 2 and 3 two integers and slot 4 a flag. Every builder in this class that
        ' reports trace data uses this same five-slot shape.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17131
        traceData(3) = 3035
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal of two line breaks and four spaces that separates neighbouring
    ''' elements in the rendered HTML.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 20166
        traceData(3) = 8
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the script block. Instead of holding child controls, it receives a render delegate
    ''' pointing at __RenderRadScriptBlock1, so its content is produced only while the page renders.
    ''' By then RadAjaxManager1 exists and its ClientID is final.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim ctrl As Global.Telerik.Web.UI.RadScriptBlock = New Global.Telerik.Web.UI.RadScriptBlock()
        RadScriptBlock1 = ctrl
        ctrl.ID = "RadScriptBlock1"
        ' Without this delegate the block would render nothing, because no child controls are
        ' added to it.
        ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf __RenderRadScriptBlock1))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 20174
        traceData(3) = 4744
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the script block's content as seven pieces in order: a static resource chunk, the
    ''' manager's client ID, a chunk, the ID again, a chunk, the ID a third time, and a closing
    ''' chunk. A __PageInspector_BeginRenderTracing and __PageInspector_EndRenderTracing pair wraps
    ''' each piece. The pieces join into one stream of markup, so their order cannot change.
    ''' </summary>
    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        ' Begin-tracing record: the writer, the page's virtual path, two integers and a flag.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 20234
        traceData(3) = 1009
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        ' WriteUTF8ResourceString copies a slice of the page's UTF-8 resource data to the writer,
        ' here at offset 2597 with length 1616. The last argument marks the slice as ASCII-only.
        Me.WriteUTF8ResourceString(__w, 2597, 1616, True)
        ' End tracing takes a fresh one-slot array that holds only the writer. The five-slot array
        ' is replaced, not reused, before the next begin call.
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 21243
        traceData(3) = 31
        traceData(4) = False
        Me.__PageInspector_BeginRenderTracing(traceData)
        ' Writes the manager's ClientID, which includes any naming-container prefix, so the script
        ' addresses the element as rendered rather than the bare ID. This throws a
        ' NullReferenceException if RadAjaxManager1 has not been built yet.
        __w.Write(RadAjaxManager1.ClientID)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 21274
        traceData(3) = 715
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        ' Second static slice, offset 4213 and length 316, which sits between the first and second
        ' client-ID insertions.
        Me.WriteUTF8ResourceString(__w, 4213, 316, True)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 21989
        traceData(3) = 31
        traceData(4) = False
        Me.__PageInspector_BeginRenderTracing(traceData)
        ' Second insertion of the same client ID into the script text.
        __w.Write(RadAjaxManager1.ClientID)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 22020
        traceData(3) = 715
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        ' Third static slice, offset 4529 and length 302.
        Me.WriteUTF8ResourceString(__w, 4529, 302, True)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 22735
        traceData(3) = 31
        traceData(4) = False
        Me.__PageInspector_BeginRenderTracing(traceData)
        ' Third and last client-ID insertion.
        __w.Write(RadAjaxManager1.ClientID)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 22766
        traceData(3) = 2127
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        ' Closing slice, offset 4831 and length 729. After it the script block's output is
        ' complete.
        Me.WriteUTF8ResourceString(__w, 4831, 729, True)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
    End Sub

    ''' <summary>
    ''' Opens the outerPageContainer div. Its closing tag is not in this literal, so it must come
    ''' from output written after the controls nested inside it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 24918
        traceData(3) = 74
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens innerPageContainer, paddingContainer and a title div in one string.
    ''' __BuildControl__control47 closes the title div after Image2, which places the icon inside
    ''' the heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 25092
        traceData(3) = 189
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the heading icon. The ~ prefix in ImageUrl resolves against the application root at
    ''' render time, so the path holds wherever the application is mounted.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        ' Baseline alignment lines the 16px icon up with the heading text that follows it.
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 25281
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the title div, draws a 170px rule and writes the introductory sentence, then ends
    ''' with whitespace ahead of the tab strip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;System Settings</div>" & vbCrLf & "    <div class=""line"" style=""width: 170px;""></div>" & vbCrLf & "    System Settings apply to all users in Passwordstate. To modify the system settings, please make changes within the appropriate tabs below, then click on the 'Save' button.<br /><br />" & vbCrLf & vbCrLf & vbCrLf & "            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 25392
        traceData(3) = 286
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' The tab builders share one shape: skin first, then Text only. No Value or PageViewID is set,
    ''' so each tab finds its page view purely by its position in the strip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Active Directory Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 25905
        traceData(3) = 65
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Allowed IP Ranges"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 25992
        traceData(3) = 58
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "API"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26072
        traceData(3) = 44
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Authentication Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26138
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Branding"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26223
        traceData(3) = 49
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Check for Updates"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26294
        traceData(3) = 58
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The ampersand is part of the tab's display text, not markup.
        ctrl.Text = "Email Alerts & Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26374
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Folder Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26459
        traceData(3) = 55
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "High Availability Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26536
        traceData(3) = 66
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hosts"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26624
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Miscellaneous"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26692
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Mobile Access Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26768
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password List Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26852
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 26936
        traceData(3) = 57
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Reset Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 27015
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Also carries an ampersand in its display text.
        ctrl.Text = "Proxy & Syslog Servers"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 27100
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Usage Tracking"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 27185
        traceData(3) = 55
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Acceptance Policy"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 27262
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the eighteen tabs in alphabetical order of their text. With MultiPageID set on the
    ''' strip, tab n selects page view n of RadMultiPage1. A tab inserted, removed or moved here
    ''' needs the same change in the multipage's views, or tabs will show the wrong settings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab1 As Global.Telerik.Web.UI.RadTab = __BuildControl__control49()
        __ctrl.Add(tab1)
        Dim tab2 As Global.Telerik.Web.UI.RadTab = __BuildControl__control50()
        __ctrl.Add(tab2)
        Dim tab3 As Global.Telerik.Web.UI.RadTab = __BuildControl__control51()
        __ctrl.Add(tab3)
        Dim tab4 As Global.Telerik.Web.UI.RadTab = __BuildControl__control52()
        __ctrl.Add(tab4)
        Dim tab5 As Global.Telerik.Web.UI.RadTab = __BuildControl__control53()
        __ctrl.Add(tab5)
        Dim tab6 As Global.Telerik.Web.UI.RadTab = __BuildControl__control54()
        __ctrl.Add(tab6)
        Dim tab7 As Global.Telerik.Web.UI.RadTab = __BuildControl__control55()
        __ctrl.Add(tab7)
        Dim tab8 As Global.Telerik.Web.UI.RadTab = __BuildControl__control56()
        __ctrl.Add(tab8)
        Dim tab9 As Global.Telerik.Web.UI.RadTab = __BuildControl__control57()
        __ctrl.Add(tab9)
        Dim tab10 As Global.Telerik.Web.UI.RadTab = __BuildControl__control58()
        __ctrl.Add(tab10)
        Dim tab11 As Global.Telerik.Web.UI.RadTab = __BuildControl__control59()
        __ctrl.Add(tab11)
        Dim tab12 As Global.Telerik.Web.UI.RadTab = __BuildControl__control60()
        __ctrl.Add(tab12)
        Dim tab13 As Global.Telerik.Web.UI.RadTab = __BuildControl__control61()
        __ctrl.Add(tab13)
        Dim tab14 As Global.Telerik.Web.UI.RadTab = __BuildControl__control62()
        __ctrl.Add(tab14)
        Dim tab15 As Global.Telerik.Web.UI.RadTab = __BuildControl__control63()
        __ctrl.Add(tab15)
        Dim tab16 As Global.Telerik.Web.UI.RadTab = __BuildControl__control64()
        __ctrl.Add(tab16)
        Dim tab17 As Global.Telerik.Web.UI.RadTab = __BuildControl__control65()
        __ctrl.Add(tab17)
        Dim tab18 As Global.Telerik.Web.UI.RadTab = __BuildControl__control66()
        __ctrl.Add(tab18)
    End Sub

    ''' <summary>
    ''' Creates the tab strip and stores it in RadTabStrip1. The skin is applied first, so Skin
    ''' Metro and the other explicit values take precedence. All properties are set before the tabs
    ''' are added.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ' Index 0 is the first tab added by __BuildControl__control48, Active Directory Options,
        ' so that tab and its page view show first.
        ctrl.SelectedIndex = 0
        ' Links the strip to the multipage by an ID string. Renaming RadMultiPage1 without
        ' changing this string breaks tab switching.
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ' Switching tabs does not run page validation, so invalid fields on one tab do not block
        ' moving to another.
        ctrl.CausesValidation = False
        ' A double and UnitType.Pixel give the strip a fixed width of 1195 pixels.
        Dim tabStripWidth As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(1195.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = tabStripWidth
        __BuildControl__control48(ctrl.Tabs)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 25678
        traceData(3) = 1708
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' The HTML comment inside this literal is sent to the browser as part of the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 27386
        traceData(3) = 124
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Marks the start of the Active Directory tab's markup with an HTML comment that reaches the
    ''' client.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of Active Directory Options Tab -->" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 27620
        traceData(3) = 88
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a padded div, a fieldset with its legend and an inner div, then writes the first
    ''' question. None of these tags close here, so later literals must close them in reverse order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    Please specify appropriate settings for various Active Directory synchronization options." & vbCrLf & "                    <br /><br />" & vbCrLf & "                     " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Passwordstate AD User Account and Security Group Membership Options</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                            Specify various settings below for how User Accounts and Security Group Memberships are synchronized with Active Directory." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>If a User Account is found within a Security Group which hasn't already been added to Passwordstate, would you like to automatically add the User Account:</strong>&nbsp;" & vbCrLf & "                            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 27776
        traceData(3) = 923
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Yes option. Its value is the string True, which Boolean.Parse accepts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option, marked Selected, so the auto-add question starts with No chosen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No. This order fixes their positions in the horizontal list: Yes at index 0
    ''' and No at index 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control70(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control71()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control72()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the auto-add radio list, stores it in ADSyncAutoAddUsers and lays its items out side
    ''' by side. Its items come from __BuildControl__control70, so the default choice is No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlADSyncAutoAddUsers() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        ADSyncAutoAddUsers = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ADSyncAutoAddUsers"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control70(ctrl.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 28699
        traceData(3) = 315
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Second question of the AD section. Its trailing &lt;br /&gt; puts the radio list on its own
    ''' line, unlike the first question, whose list follows on the same line after a non-breaking
    ''' space.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            " & vbCrLf & "                            <strong>Synchronize the enabled/disabled status of Active Directory user accounts with the user accounts in Passwordstate:</strong>&nbsp;<br />" & vbCrLf & "                            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 29014
        traceData(3) = 271
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Yes option for the enabled/disabled status question. It is marked Selected, so this setting
    ''' defaults to Yes, the reverse of the auto-add question.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Unselected No option with the value False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

End Class
End Namespace
