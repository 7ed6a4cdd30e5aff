' Builds the server controls and literal HTML fragments for part of a system-settings admin page:
' the tail of the check-for-updates page view, the email alert options and the first rows of the
' email server table. Each builder for a named control creates the control, stores it in the page
' field of the same name, applies the stylesheet skin, sets its properties, fills any item list
' through a helper Sub that receives the live item collection, then passes the control to
' __PageInspector_SetTraceData and returns it. The literal fragments open HTML elements (divs,
' table rows, cells) that later fragments close. A parent therefore has to add these pieces in a
' fixed order so the markup nests around the inputs correctly. RadComboBox and RadComboBoxItem
' come from the Telerik UI library; the rest are standard ASP.NET Web Forms controls.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlCheckUpdatesPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckUpdatesPage() As Global.Telerik.Web.UI.RadPageView
        ' Builds the RadPageView for the updates tab and gives it five children in a fixed
        ' sequence: a literal, the CheckForNewUpdates combo box, a literal, the ShowNewBuildsTo
        ' radio list and a closing literal.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        ' The field is assigned before any property is set, so code-behind that reads
        ' CheckUpdatesPage gets the same instance that is configured here and placed in the
        ' control tree.
        Me.CheckUpdatesPage = __ctrl
        ' ApplyStyleSheetSkin runs before ID and the other properties. Values assigned afterwards
        ' override anything the page's stylesheet theme skin supplied, so moving this call lower
        ' would let the skin overwrite the explicit settings.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckUpdatesPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control435
        ' Children are attached through IParserAccessor.AddParsedSubObject, the same route the
        ' page parser uses. The cast is needed because the control's own AddParsedSubObject is
        ' protected.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' Each AddParsedSubObject call appends to the end of the child list, so the call sequence
        ' is the render sequence. Swapping two calls would move the surrounding markup to the
        ' wrong side of the combo box or radio list.
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
        __ctrl2 = Me.__BuildControlCheckForNewUpdates
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control441
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl4 = Me.__BuildControlShowNewBuildsTo
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control445
        __parser.AddParsedSubObject(__ctrl5)
        ' Tracing happens only after all children are attached. The trailing False matches the
        ' other server-control builders here, while the literal builders pass True.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 107899, 1960, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control446 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control446() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the updates tab and starts the email options tab with two HTML comments that are
        ' sent to the browser as is. ChrW(13) & ChrW(10) pairs reproduce the markup's line breaks
        ' and indentation exactly, so trimming them changes the page source but not the layout.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Check For Updates Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Email" &
            " Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 109859, 132, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control447 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control447() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Opens a div with 10px padding that wraps the email options. It is still open when this
        ' fragment ends, so every fragment and control that follows renders inside it. The heading
        ' text introduces the Yes/No radio list built next.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Send em" &
            "ail alerts to Security Administrators (who have User Accounts role) for Failed Lo" &
            "gin Attempts</strong>&nbsp;(Applies to Web Site and Mobile Client authentication " &
            "attempts):<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 110049, 316, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control449 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control449() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' Value and Text differ: the list shows Yes, but SelectedValue returns the string "True".
        ' Boolean.Parse or CBool turns that string into True.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control450 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control450() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' Choosing No posts the string "False", which Boolean.Parse turns into False. These two
        ' strings are the only values this list can return.
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control448 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control448(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Yes is added before No, so Yes is index 0 and comes first. Neither item is marked
        ' Selected, so no button is checked until code-behind sets a selection, and SelectedIndex
        ' stays -1 until then.
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control449
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control450
        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlFailedLoginAttemptsAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginAttemptsAlert() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' Assigned first so the FailedLoginAttemptsAlert field refers to this instance before it
        ' is configured or filled.
        Me.FailedLoginAttemptsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FailedLoginAttemptsAlert"
        ' Horizontal layout puts Yes and No side by side on one row instead of stacking them.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The helper fills the list's own Items collection in place; it does not build a separate
        ' list that gets copied in.
        Me.__BuildControl__control448(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 110365, 281, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control451 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control451() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the radio list's line and opens a div with top padding that holds the two
        ' threshold text boxes. The rule that a count of 0 turns off the threshold exists only in
        ' this displayed text; nothing in this file checks it.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " &
            "                  <strong>Only send Failed Login Attempt email alerts to Se" &
            "curity Administrators if the following conditions are met - set Failed Login Coun" &
            "t to 0 to disable</strong> (disabling this option means every failed login attemp" &
            "t will send an email if the setting above is set to Yes):<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   " &
            " <div style=""padding-top: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 110646, 439, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlFailedLoginThresholdCount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginThresholdCount() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Assigned before configuration so the FailedLoginThresholdCount field and the rendered
        ' box are the same object.
        Me.FailedLoginThresholdCount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FailedLoginThresholdCount"
        ' MaxLength 4 is rendered as the browser's maxlength attribute, so up to four characters
        ' can be typed, for example 9999. The box accepts any characters, so neither digits nor a
        ' range is enforced here; code reading Text must parse it.
        __ctrl.MaxLength = 4
        ' A 30-pixel width fits about four digits, matching the MaxLength above.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 111085, 100, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control452 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control452() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Sits between the count box and the time box, so the line reads as a sentence. With 5 in
        ' the count and 10 in the time it reads "5 Failed Login Attempts, in the past 10
        ' Minute(s)".
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     Failed Login Attempts, in the past" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 111185, 80, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlFailedLoginThresholdTime control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginThresholdTime() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Same shape as the count box: field assigned first, then skin, then explicit properties.
        Me.FailedLoginThresholdTime = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FailedLoginThresholdTime"
        ' Four characters again, so the window can be at most 9999 as typed. The unit comes only
        ' from the following literal's "Minute(s)" text.
        __ctrl.MaxLength = 4
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 111265, 99, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control453 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control453() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the failed-login threshold div, starts the excessive password-event section and
        ' opens a new top-padded div for its two boxes. That div stays open until a later fragment
        ' closes it.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     Minute(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" &
            "<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     <strong>Alert Security Administrators if there are an excessive number of events " &
            "(from a single user) for Viewing, Copying or Exporting Passwords. Alert if the fo" &
            "llowing condition is met:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " &
            "  <div style=""padding-top: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 111364, 420, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlExcessiveEvents control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExcessiveEvents() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Holds the event count for the excessive-events rule; the field is assigned before
        ' configuration, as with the other inputs.
        Me.ExcessiveEvents = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ExcessiveEvents"
        ' MaxLength 4 limits the typed count to four characters, for example 9999, without
        ' restricting which characters they are.
        __ctrl.MaxLength = 4
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 111784, 90, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control454 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control454() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Joins the two excessive-event boxes into one phrase. With 20 and 5 the line reads "20
        ' Events are detected within 5 Minute(s)".
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     Events are detected within" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 111874, 72, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlExcessiveMinutes control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExcessiveMinutes() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' The minutes value for the excessive-events rule. The field is assigned before
        ' configuration so code-behind reads this same box.
        Me.ExcessiveMinutes = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ExcessiveMinutes"
        ' Four characters at most, like the other threshold boxes; parsing and range checks are
        ' left to whatever reads Text.
        __ctrl.MaxLength = 4
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 111946, 91, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control455 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control455() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the excessive-events div and introduces the first combo box, which picks which
        ' security administrators also get copies of access requests.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     Minute(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" &
            "<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>When users 'Request Access' to Passwords or Password Lists, in addition " &
            "to emailing the request to Password List Administrators, also email it to Securit" &
            "y Administrators with the following roles:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          " &
            "          <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 112037, 432, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control457 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control457() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' Item values are strings: "0" for the opt-out, "1" for all security administrators and
        ' "PL" for the password-list choice. Code reading SelectedValue compares these strings; it
        ' does not get numbers.
        __ctrl.Text = "Do Not Send To Any"
        __ctrl.ImageUrl = "~/images/black-thumbs-down-16.png"
        ' "0" is the only value in this combo that means no extra recipients.
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 112654, 108, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control458 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control458() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "All Security Administrators"
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        ' "1" selects every security administrator; the same value and text appear in the other
        ' two combos.
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 112788, 115, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control459 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control459() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        ' "PL" is a text code, not a number, so numeric conversion of SelectedValue would fail for
        ' this item.
        __ctrl.Value = "PL"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 112929, 108, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control456 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control456(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Add order fixes the indexes: 0 is "0", 1 is "1" and 2 is "PL". Code that selects by
        ' index depends on this order.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control457
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control458
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control459
        __ctrl.Add(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControlSendAccessRequestsToSecurityAdmins control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSendAccessRequestsToSecurityAdmins() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        ' Assigned before configuration so the SendAccessRequestsToSecurityAdmins field holds this
        ' combo.
        Me.SendAccessRequestsToSecurityAdmins = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SendAccessRequestsToSecurityAdmins"
        ' Skin is set after ApplyStyleSheetSkin, so "Metro" stands even if the theme skin supplies
        ' another skin name.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' SetAttribute through IAttributeAccessor writes a raw style attribute with 10px top
        ' padding onto the combo's rendered markup.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added after ID, skin and width are set. The combo ends up holding the three
        ' items built above, in index order.
        Me.__BuildControl__control456(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 112469, 642, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control460 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control460() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Introduces the second combo box: the fallback recipients used when a password list has
        ' no administrators assigned.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " &
              "    <strong>When users 'Request Access' to Passwords or Password Lists, if there ar" &
              "e no Administrators assigned to the Password List, email the request to Security" &
              " Administrators with the following roles:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          " &
              "          <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113111, 355, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control462 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control462() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' Same value "1" and text as the matching items in the other combos, so shared handling of
        ' "1" treats them alike.
        __ctrl.Text = "All Security Administrators"
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113637, 115, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control463 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control463() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' "PL" again; the second item of this combo.
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.Value = "PL"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113778, 108, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control461 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control461(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' This combo gets only two items, "1" at index 0 and "PL" at index 1. It has no "0"
        ' opt-out, so every selectable choice names a set of recipients.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control462
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control463
        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlSendAccessRequestsTo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSendAccessRequestsTo() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        ' Assigned before configuration so the SendAccessRequestsTo field refers to this combo.
        Me.SendAccessRequestsTo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SendAccessRequestsTo"
        ' The skin, width and style attribute match the first combo, so both render the same way.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Fills the two-item list. An index of 2, valid in the other combos, does not exist here.
        Me.__BuildControl__control461(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113466, 494, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control464 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control464() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Introduces the third combo box, which chooses which security administrators receive
        ' alerts when passwords are exported.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " &
            "<strong>Send email alerts to Security Administrators (with the following role) whe" &
            "n passwords are exported:</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 113960, 217, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control466 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control466() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The text differs from the first combo ("Do Not Send Alerts" instead of "Do Not Send To
        ' Any"), but the value is the same "0". Code that reads values cannot tell the two
        ' opt-outs apart by value.
        __ctrl.Text = "Do Not Send Alerts"
        __ctrl.ImageUrl = "~/images/black-thumbs-down-16.png"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114356, 108, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control467 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control467() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' "1" again means all security administrators.
        __ctrl.Text = "All Security Administrators"
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114494, 115, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control468 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control468() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' "PL" is the third choice, the same as in the first combo.
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.Value = "PL"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114639, 108, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control465 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control465(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Same three values in the same order as the first combo: "0", "1", "PL" at indexes 0, 1
        ' and 2.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control466
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control467
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control468
        __ctrl.Add(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControlExportPasswordsAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExportPasswordsAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        ' Assigned before configuration so the ExportPasswordsAlert field holds this combo.
        Me.ExportPasswordsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ExportPasswordsAlert"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' The items go into the combo's own collection through the helper Sub, after the width and
        ' style attribute are set.
        Me.__BuildControl__control465(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114177, 676, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control469 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control469() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Starts the email server settings table. It opens the table, the first row, a label cell
        ' and a colon cell, and leaves the value cell open so the EmailServer text box renders
        ' inside it. The next fragment closes that cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " &
            "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Use the following settings to send emails from within Passwordstate:</str" &
            "ong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <t" &
            "able class=""style1"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td class=""style12"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         " &
            "                        Email Server Host Name</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td class=""style3"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " &
            "               :</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114853, 572, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlEmailServer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEmailServer() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Assigned before configuration so the EmailServer field and the rendered host name box
        ' are the same object.
        Me.EmailServer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "EmailServer"
        ' Up to 100 characters can be typed for the host name. No format check happens here.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 115425, 89, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control470 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control470() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the host name cell and row, then opens the port number row with the same label,
        ' colon and open value cell layout, so the PortNumber box lands in the third cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               " &
            "          <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td class=""style12"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " &
            "                           Email Server Port Number</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td class=""style3"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " &
            "               :</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 115514, 375, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPortNumber control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPortNumber() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Assigned before configuration so the PortNumber field refers to this box.
        Me.PortNumber = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PortNumber"
        ' Like the host name box, it allows 100 characters and any text. Nothing here converts or
        ' range-checks the port, so code reading Text must parse it as an integer.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 115889, 88, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control471 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control471() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the port row and opens the sender address row, leaving its value cell open for
        ' the MB_SMTPAddress box.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               " &
            "          <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td class=""style12"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " &
            "                           Send From Email Address</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td class=""style3"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " &
            "               :</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 115977, 374, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMB_SMTPAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMB_SMTPAddress() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Assigned before configuration so the MB_SMTPAddress field holds this box. It fills the
        ' value cell left open by the preceding literal, so the markup that closes that cell must
        ' be added after it.
        Me.MB_SMTPAddress = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MB_SMTPAddress"
        ' Accepts up to 100 characters with no address-format check; the 170-pixel width matches
        ' the other two boxes in the table.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 116351, 92, False)
        Return __ctrl
    End Function

End Class
End Namespace
