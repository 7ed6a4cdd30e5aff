' Builds the server-side control tree for the Active Directory options tab of the system settings
' page, plus the opening controls and authentication choices of the Allowed IP Ranges tab. Each
' small builder creates one control or list item, applies the page skin, sets its properties,
' reports it to the page inspector trace and returns it. Larger builders call the small ones and
' add the results to a parent in a fixed order, so call order decides both list order and rendered
' markup. Builders that store into page fields such as ADSyncInterval, SecurityGroupSyncPause and
' AllowedIPRanges let the rest of the page class reach those exact instances.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

#Region "Active Directory Tab"

    ''' <summary>
    ''' Every item builder from here to __BuildControl__control164 follows one pattern: a new
    ''' RadComboBoxItem whose Text is an hour label and whose Value is that span in minutes, so 14
    ''' Hours gives 14 × 60 = 840. DebuggerNonUserCode makes the debugger step over these builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before Text and Value are assigned, so the explicit values set next
        ' take precedence over anything the skin supplies.
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "14 Hours"
        ' Value is a string of minutes, so a selection reports "840" rather than the label; label
        ' and value must be edited together or the list will show one span and store another.
        ctrl1.Value = "840"
        ' Hands the finished item to the page inspector trace hook; the numeric arguments are
        ' fixed per item and passed through as they are.
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 40577, 55, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "15 Hours"
        ' 15 hours × 60 = 900 minutes; each following item adds exactly 60 to the previous value.
        ctrl1.Value = "900"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 40694, 55, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "16 Hours"
        ' 16 × 60 = 960, 60 more than the 15 Hours item.
        ctrl1.Value = "960"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 40811, 55, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "17 Hours"
        ' 17 × 60 = 1020; the values stay whole minutes, so no fractional hours can be chosen in
        ' this range.
        ctrl1.Value = "1020"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 40928, 56, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "18 Hours"
        ' 18 × 60 = 1080.
        ctrl1.Value = "1080"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 41046, 56, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "19 Hours"
        ' 19 × 60 = 1140.
        ctrl1.Value = "1140"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 41164, 56, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "20 Hours"
        ' 20 × 60 = 1200.
        ctrl1.Value = "1200"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 41282, 56, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "21 Hours"
        ' 21 × 60 = 1260.
        ctrl1.Value = "1260"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 41400, 56, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "22 Hours"
        ' 22 × 60 = 1320.
        ctrl1.Value = "1320"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 41518, 56, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "23 Hours"
        ' 23 × 60 = 1380.
        ctrl1.Value = "1380"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 41636, 56, False})
        Return ctrl1
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl1.ApplyStyleSheetSkin(Me)
        ctrl1.Text = "24 Hours"
        ' 24 × 60 = 1440, a full day and the largest value in the sync interval list.
        ctrl1.Value = "1440"
        Me.__PageInspector_SetTraceData(New Object() {ctrl1, Nothing, 41754, 56, False})
        Return ctrl1
    End Function

    ''' <summary>
    ''' Fills the ADSyncInterval item list by calling the builders control129 through control164 in
    ''' turn and appending each result, giving 36 items whose positions follow call order. The
    ''' collection is passed in rather than returned, so items go straight into the combo box's own
    ''' Items; positions 26 to 36 hold the 14 Hours to 24 Hours entries built above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control128(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl23 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl24 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl25 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl26 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl27 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl28 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl29 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl30 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl31 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl32 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl33 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl34 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl35 As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl36 As Telerik.Web.UI.RadComboBoxItem
        ' The first Add places its item at index 0; every later Add goes to the end, so inserting
        ' or removing a call shifts the index of all items after it.
        __ctrl1 = __BuildControl__control129()
        __ctrl.Add(__ctrl1)

        __ctrl2 = __BuildControl__control130()
        __ctrl.Add(__ctrl2)

        __ctrl3 = __BuildControl__control131()
        __ctrl.Add(__ctrl3)

        __ctrl4 = __BuildControl__control132()
        __ctrl.Add(__ctrl4)

        __ctrl5 = __BuildControl__control133()
        __ctrl.Add(__ctrl5)

        __ctrl6 = __BuildControl__control134()
        __ctrl.Add(__ctrl6)

        __ctrl7 = __BuildControl__control135()
        __ctrl.Add(__ctrl7)

        __ctrl8 = __BuildControl__control136()
        __ctrl.Add(__ctrl8)

        __ctrl9 = __BuildControl__control137()
        __ctrl.Add(__ctrl9)

        __ctrl10 = __BuildControl__control138()
        __ctrl.Add(__ctrl10)

        __ctrl11 = __BuildControl__control139()
        __ctrl.Add(__ctrl11)

        __ctrl12 = __BuildControl__control140()
        __ctrl.Add(__ctrl12)

        __ctrl13 = __BuildControl__control141()
        __ctrl.Add(__ctrl13)

        __ctrl14 = __BuildControl__control142()
        __ctrl.Add(__ctrl14)

        __ctrl15 = __BuildControl__control143()
        __ctrl.Add(__ctrl15)

        __ctrl16 = __BuildControl__control144()
        __ctrl.Add(__ctrl16)

        __ctrl17 = __BuildControl__control145()
        __ctrl.Add(__ctrl17)

        __ctrl18 = __BuildControl__control146()
        __ctrl.Add(__ctrl18)

        __ctrl19 = __BuildControl__control147()
        __ctrl.Add(__ctrl19)

        __ctrl20 = __BuildControl__control148()
        __ctrl.Add(__ctrl20)

        __ctrl21 = __BuildControl__control149()
        __ctrl.Add(__ctrl21)

        __ctrl22 = __BuildControl__control150()
        __ctrl.Add(__ctrl22)

        __ctrl23 = __BuildControl__control151()
        __ctrl.Add(__ctrl23)

        __ctrl24 = __BuildControl__control152()
        __ctrl.Add(__ctrl24)

        __ctrl25 = __BuildControl__control153()
        __ctrl.Add(__ctrl25)

        ' The 26th item, at index 25, is 14 Hours with value 840.
        __ctrl26 = __BuildControl__control154()
        __ctrl.Add(__ctrl26)

        __ctrl27 = __BuildControl__control155()
        __ctrl.Add(__ctrl27)

        __ctrl28 = __BuildControl__control156()
        __ctrl.Add(__ctrl28)

        __ctrl29 = __BuildControl__control157()
        __ctrl.Add(__ctrl29)

        __ctrl30 = __BuildControl__control158()
        __ctrl.Add(__ctrl30)

        __ctrl31 = __BuildControl__control159()
        __ctrl.Add(__ctrl31)

        __ctrl32 = __BuildControl__control160()
        __ctrl.Add(__ctrl32)

        __ctrl33 = __BuildControl__control161()
        __ctrl.Add(__ctrl33)

        __ctrl34 = __BuildControl__control162()
        __ctrl.Add(__ctrl34)

        __ctrl35 = __BuildControl__control163()
        __ctrl.Add(__ctrl35)

        ' The last item, 24 Hours with value 1440, lands at index 35.
        __ctrl36 = __BuildControl__control164()
        __ctrl.Add(__ctrl36)

    End Sub

    ''' <summary>
    ''' Creates the sync interval combo box, fixes its size and post-back behaviour, then fills its
    ''' 36 interval items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlADSyncInterval() As Telerik.Web.UI.RadComboBox
        Dim ctrl2 As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        ' The field is assigned before configuration so the page holds this exact instance and can
        ' read the selected interval through ADSyncInterval.
        Me.ADSyncInterval = ctrl2
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "ADSyncInterval"
        ctrl2.Skin = "Metro"
        ' Unit is a structure, so reusing one variable for Width and then MaxHeight copies each
        ' value; changing it after the assignment does not alter the control.
        Dim __ctrl3 As System.Web.UI.WebControls.Unit
        __ctrl3 = New System.Web.UI.WebControls.Unit(180, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl2.Width = __ctrl3
        ' MaxHeight of 220 pixels caps the drop-down height, so the 36 items scroll inside the
        ' list instead of stretching the page.
        __ctrl3 = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl2.MaxHeight = __ctrl3
        ' AutoPostBack posts the page back on every change of selection, so the server sees the
        ' new interval at once rather than on the next full submit.
        ctrl2.AutoPostBack = True
        ' Items are added after the display properties are set; the list itself is built by the
        ' item builders above in their call order.
        __BuildControl__control128(ctrl2.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl2, Nothing, 37403, 4549, False})
        Return ctrl2
    End Function

    ''' <summary>
    ''' Closes the table cells and tables that surround the interval selectors, then writes the
    ''' label for the pause setting; it must stay between the ADSyncInterval combo box and the
    ''' SecurityGroupSyncPause text box or the HTML nesting breaks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As System.Web.UI.LiteralControl
        Dim ctrl3 As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl()
        ctrl3.Text = "" & vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table>" & vbCrLf & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                                 " & vbCrLf & "                                 <br />" & vbCrLf & "                                   <strong>When synchronizing Security Groups, or querying the status of an AD User Account, pause for (x) seconds between consecutive calls to Active Directory</strong>:<br />" & vbCrLf & "                               "
        Me.__PageInspector_SetTraceData(New Object() {ctrl3, Nothing, 41952, 597, True})
        Return ctrl3
    End Function

    ''' <summary>
    ''' Creates the text box where the pause between consecutive directory calls is entered in
    ''' seconds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecurityGroupSyncPause() As System.Web.UI.WebControls.TextBox
        Dim ctrl4 As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.SecurityGroupSyncPause = ctrl4
        ctrl4.ApplyStyleSheetSkin(Me)
        ctrl4.ID = "SecurityGroupSyncPause"
        ' MaxLength only limits how many characters the browser lets the user type; the box still
        ' accepts any text, so converting it to seconds happens wherever the value is read.
        ctrl4.MaxLength = 100
        Dim __ctrl5 As System.Web.UI.WebControls.Unit
        __ctrl5 = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl4.Width = __ctrl5
        ' An empty initial Text means the box renders blank unless a value is set later in the
        ' page life cycle or restored from view state.
        ctrl4.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl4, Nothing, 42549, 108, False})
        Return ctrl4
    End Function

    ''' <summary>
    ''' The trailing hint states that 0 means no pause, then closes the fieldset and the tab's
    ''' container div; it is the last fragment added to the Active Directory tab.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As System.Web.UI.LiteralControl
        Dim ctrl5 As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl()
        ctrl5.Text = " (Setting to 0 will cause no pause)" & vbCrLf & "                                 </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                "
        Me.__PageInspector_SetTraceData(New Object() {ctrl5, Nothing, 42657, 215, True})
        Return ctrl5
    End Function

    ''' <summary>
    ''' Assembles the Active Directory tab by interleaving literal HTML fragments with input
    ''' controls, in an order that must match the markup those fragments open and close.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlActiveDirectoryOptionsPage() As Telerik.Web.UI.RadPageView
        Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        ' Stored in the page field before children are added, so the page can reach the tab view
        ' by that name.
        Me.ActiveDirectoryOptionsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "ActiveDirectoryOptionsPage"
        ' The opening HTML fragment is built during declaration, ahead of every other child, and
        ' becomes the tab's first child.
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control69()
        Dim __ctrl2 As Telerik.Web.UI.RadComboBox
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As Telerik.Web.UI.RadComboBox
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __ctrl6 As Telerik.Web.UI.RadComboBox
        Dim __ctrl7 As System.Web.UI.LiteralControl
        Dim __ctrl8 As System.Web.UI.WebControls.TextBox
        Dim __ctrl9 As System.Web.UI.LiteralControl
        Dim __ctrl10 As System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl11 As System.Web.UI.LiteralControl
        Dim __ctrl12 As System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl13 As System.Web.UI.LiteralControl
        Dim __ctrl14 As System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl15 As System.Web.UI.LiteralControl
        Dim __ctrl16 As System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl17 As System.Web.UI.LiteralControl
        ' Children are added through IParserAccessor.AddParsedSubObject, so each object becomes a
        ' child of the page view in the exact order of these calls.
        Dim __parser As System.Web.UI.IParserAccessor = pageView
        __parser.AddParsedSubObject(__ctrl1)
        ' The locals are numbered out of order: the radio lists __ctrl10 to __ctrl17 are added
        ' before the combo boxes __ctrl2 to __ctrl9. Only call order affects output: radio lists
        ' first, then hour and minute selectors, then the sync interval, then the pause box.
        __ctrl10 = __BuildControlADSyncAutoAddUsers()
        __parser.AddParsedSubObject(__ctrl10)
        __ctrl11 = __BuildControl__control73()
        __parser.AddParsedSubObject(__ctrl11)
        __ctrl12 = __BuildControlSyncADEnabledStatus()
        __parser.AddParsedSubObject(__ctrl12)
        __ctrl13 = __BuildControl__control77()
        __parser.AddParsedSubObject(__ctrl13)
        __ctrl14 = __BuildControlSyncADDeleteStatus()
        __parser.AddParsedSubObject(__ctrl14)
        __ctrl15 = __BuildControl__control82()
        __parser.AddParsedSubObject(__ctrl15)
        __ctrl16 = __BuildControlADNoSecurityGroups()
        __parser.AddParsedSubObject(__ctrl16)
        __ctrl17 = __BuildControl__control87()
        __parser.AddParsedSubObject(__ctrl17)
        ' The hour and minute combo boxes follow the last radio list's fragment, each followed by
        ' its own closing fragment.
        __ctrl2 = __BuildControlAD_HourRadComboBox()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control113()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = __BuildControlAD_MinuteRadComboBox()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = __BuildControl__control127()
        __parser.AddParsedSubObject(__ctrl5)
        ' The sync interval combo box is added after the control127 fragment and before the
        ' control165 fragment that closes its table.
        __ctrl6 = __BuildControlADSyncInterval()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = __BuildControl__control165()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = __BuildControlSecurityGroupSyncPause()
        __parser.AddParsedSubObject(__ctrl8)
        ' Adding the control166 fragment last closes the fieldset and container div opened earlier
        ' in this tab.
        __ctrl9 = __BuildControl__control166()
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 27708, 15186, False})
        Return pageView
    End Function

#End Region

#Region "Allowed IP Ranges Tab"

    ''' <summary>
    ''' Holds only whitespace and HTML comments marking the boundary between the two tabs, so it
    ''' changes the page source but not what is displayed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As System.Web.UI.LiteralControl
        Dim ctrl8 As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl()
        ctrl8.Text = "" & vbCrLf & "                <!-- End of Active Directory Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Allowed IP Address Ranges Tab -->" & vbCrLf & "                "
        Me.__PageInspector_SetTraceData(New Object() {ctrl8, Nothing, 42894, 151, True})
        Return ctrl8
    End Function

    ''' <summary>
    ''' Opens the IP tab's padded div, explains the accepted formats (a wildcard per octet, a
    ''' start-end range joined by a dash, or a single address, one per line), and opens the fieldset
    ''' and table cell that hold the AllowedIPRanges text box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As System.Web.UI.LiteralControl
        Dim ctrl9 As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl()
        ctrl9.Text = "" & vbCrLf & "                    <div style=""padding: 10px;"">   " & vbCrLf & "                    <br />" & vbCrLf & "                         If you would like to restrict which IP Addresses and Subnet Ranges can access the Passwordstate web site or API, you can <strong>specify the Allowed IP Ranges below</strong>.<br /><br />" & vbCrLf & "                        <strong>Note 1:</strong> You can specify ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168.2.254, or you can specify individual IP Addresses such as 192.168.1.50<br />" & vbCrLf & "                        <strong>Note 2:</strong> Specify one IP Address or range per line<br />" & vbCrLf & "                        <strong>Note 3:</strong> Regardless of the settings below, you will always be able to access Passwordstate if logged into your web server directly, or via the Emergency Access account<br /><br />" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                          <legend class=""title"">Web Site Allowed IP Ranges</legend>" & vbCrLf & "                            Specify the Allowed IP Ranges for accessing the Passwordstate web site below.<br /><br />" & vbCrLf & vbCrLf & "                            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"" style=""height: 35px;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl9, Nothing, 43100, 1287, True})
        Return ctrl9
    End Function

    ''' <summary>
    ''' Creates the multi-line text box where allowed address ranges are entered, one per line, as
    ''' the preceding instructions require.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowedIPRanges() As System.Web.UI.WebControls.TextBox
        Dim ctrl10 As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.AllowedIPRanges = ctrl10
        ctrl10.ApplyStyleSheetSkin(Me)
        ctrl10.ID = "AllowedIPRanges"
        Dim __ctrl185 As System.Web.UI.WebControls.Unit
        ' A fixed 950-pixel width leaves room for long start-end ranges on a single line.
        __ctrl185 = New System.Web.UI.WebControls.Unit(950, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl10.Width = __ctrl185
        ' MultiLine renders a textarea so each range can sit on its own line; Rows = 7 sets only
        ' the visible height, not a limit on how many lines can be entered.
        ctrl10.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl10.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {ctrl10, Nothing, 44387, 107, False})
        Return ctrl10
    End Function

    ''' <summary>
    ''' Closes the range table, then asks which authentication method applies when a user connects
    ''' from outside the listed ranges, leading into the authentication option items below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As System.Web.UI.LiteralControl
        Dim ctrl11 As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl()
        ctrl11.Text = "" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>If the Passwordstate web site is accessed outside of one of the IP Ranges listed above, force the user to authenticate using the following method:</strong>" & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Authentication Option:</strong>&nbsp;" & vbCrLf & "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl11, Nothing, 44494, 498, True})
        Return ctrl11
    End Function

    ''' <summary>
    ''' Authentication option items: each Value is a numeric code and the codes are not contiguous
    ''' (0, 1, 2, 3, 4, 9, 11, 13, 15, 17, 20), so code reading the choice must use the Value, not
    ''' the item's index; the seventh item, for example, has index 6 but value 11.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl171 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl171.ApplyStyleSheetSkin(Me)
        ctrl171.Text = "Deny Access Altogether"
        ' Value 0 is the only option that refuses access outright instead of asking for further
        ' sign-in.
        ctrl171.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl171, Nothing, 45193, 67, False})
        Return ctrl171
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl172 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl172.ApplyStyleSheetSkin(Me)
        ctrl172.Text = "Manual AD Authentication"
        ' Value 1 asks only for a manual directory sign-in; every item from value 2 upward adds a
        ' second step to it.
        ctrl172.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl172, Nothing, 45294, 69, False})
        Return ctrl172
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl173 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl173.ApplyStyleSheetSkin(Me)
        ctrl173.Text = "Manual AD and Google Authenticator"
        ' Value 2 sits at index 2, one of only five items whose index equals its code.
        ctrl173.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {ctrl173, Nothing, 45397, 79, False})
        Return ctrl173
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl174 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl174.ApplyStyleSheetSkin(Me)
        ctrl174.Text = "Manual AD and RSA SecurID Authentication"
        ' Value 3 at index 3 keeps index and code equal.
        ctrl174.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {ctrl174, Nothing, 45510, 85, False})
        Return ctrl174
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl175 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl175.ApplyStyleSheetSkin(Me)
        ctrl175.Text = "Manual AD and ScramblePad Authentication"
        ' Value 4 at index 4 is the last item whose index matches its code.
        ctrl175.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {ctrl175, Nothing, 45629, 85, False})
        Return ctrl175
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl176 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl176.ApplyStyleSheetSkin(Me)
        ctrl176.Text = "Manual AD and Email Temporary Pin Code"
        ' Value 9 directly follows 4 in list order, so from here on position and code differ: this
        ' item is at index 5.
        ctrl176.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {ctrl176, Nothing, 45748, 83, False})
        Return ctrl176
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl177 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl177.ApplyStyleSheetSkin(Me)
        ctrl177.Text = "Manual AD and AuthAnvil Authentication"
        ' Value 11 at index 6; the codes keep skipping, so no arithmetic maps index to value.
        ctrl177.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {ctrl177, Nothing, 45865, 84, False})
        Return ctrl177
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl178 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl178.ApplyStyleSheetSkin(Me)
        ctrl178.Text = "Manual AD and Duo Push Authentication"
        ' Value 13 at index 7.
        ctrl178.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {ctrl178, Nothing, 45983, 83, False})
        Return ctrl178
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl179 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl179.ApplyStyleSheetSkin(Me)
        ctrl179.Text = "Manual AD and SafeNet Authentication"
        ' Value 15 at index 8.
        ctrl179.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl179, Nothing, 46100, 82, False})
        Return ctrl179
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl180 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl180.ApplyStyleSheetSkin(Me)
        ctrl180.Text = "Manual AD and One-Time Password"
        ' Value 17 at index 9.
        ctrl180.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {ctrl180, Nothing, 46216, 77, False})
        Return ctrl180
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl181 As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl181.ApplyStyleSheetSkin(Me)
        ctrl181.Text = "Manual AD and RADIUS Authentication"
        ' Value 20 is the highest code and, at index 10, the last authentication option.
        ctrl181.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl181, Nothing, 46327, 81, False})
        Return ctrl181
    End Function

#End Region

End Class
End Namespace
