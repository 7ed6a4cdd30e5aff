' Fills the system settings page's controls with their current values, most of them read from
' session state and a few groups loaded through database queries. PopulateFields is the only
' routine and writes straight into the page's declared controls, so the session must already hold
' each setting it reads. Several settings are stored as colon-separated tokens, which are split
' and spread across the items of multi-select lists or across groups of text boxes. IP range lists
' arrive comma-separated and are shown one per line. Dependent controls are enabled, disabled or
' hidden from their parent setting, so each parent is assigned before the controls that depend on
' it.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports AngleSharp
Imports AngleSharp.Parser.Html
Imports Ganss.XSS

Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Copies each stored setting into its control in one pass. Session values are Objects and are
    ''' converted to String or Boolean implicitly on assignment. A key that is missing from the
    ''' session fails wherever .ToString or Split is called on it, so the session must be fully
    ''' loaded before this runs.
    ''' </summary>
    Sub PopulateFields()

        LocaleComboBox.SelectedValue = Session("CultureInfo")
        InactivityTimeout.Text = Session("InactivityTimeout")
        ForceSSL.SelectedValue = Session("ForceSSL")
        SiteURL.Text = Session("SiteURL")
        NodeAnimationCount.Text = Session("NodeAnimationCount")
        PasswordGenComplianceRetries.Text = Session("PasswordGenComplianceRetries")
        MaxReportSize.SelectedValue = Session("MaxReportSize")
        DisableGuidedTour.SelectedValue = Session("DisableGuidedTour")
        ODPNETFolder.Text = Session("ODPNETFolder")
        MaxDocumentSize.SelectedValue = Session("MaxDocumentSize")
        ' ToString turns the session Object into the string the text box needs before it is
        ' assigned.
        AllowedDocumentTypes.Text = Session("AllowedDocumentTypes").ToString
        SortNavTree.SelectedValue = Session("SortNavTree")

        ' The stored value holds five colon-separated tokens, one per list item in order, and each
        ' token must convert to Boolean ("True" or "False"). For example,
        ' "True:False:True:True:False" leaves the second and fifth items cleared. An empty value
        ' selects all five items.
        If Session("ShowRecentActivityGridTo").ToString <> "" Then
            Dim recentActivity As String() = Session("ShowRecentActivityGridTo").Split(CChar(":"))
            ShowRecentActivityGridTo.Items(0).Selected = recentActivity(0)    ' General Users
            ShowRecentActivityGridTo.Items(1).Selected = recentActivity(1)    ' Password Admins
            ShowRecentActivityGridTo.Items(2).Selected = recentActivity(2)    ' Security Admins
            ShowRecentActivityGridTo.Items(3).Selected = recentActivity(3)    ' Administrators
            ShowRecentActivityGridTo.Items(4).Selected = recentActivity(4)    ' Auditors
        Else
            ShowRecentActivityGridTo.Items(0).Selected = True    ' General Users
            ShowRecentActivityGridTo.Items(1).Selected = True    ' Password Admins
            ShowRecentActivityGridTo.Items(2).Selected = True    ' Security Admins
            ShowRecentActivityGridTo.Items(3).Selected = True    ' Administrators
            ShowRecentActivityGridTo.Items(4).Selected = True    ' Auditors
        End If

        UseRegExMatchingBadPasswords.SelectedValue = Session("UseRegExMatchingBadPasswords")
        AllowAuditPurging.SelectedValue = Session("AllowAuditPurging")
        ShowIconForURLFields.SelectedValue = Session("ShowIconForURLFields")
        AllowDocuments.SelectedValue = Session("AllowDocuments")
        HideEmailsInPermalinks.SelectedValue = Session("HideEmailsInPermalinks")

        ' The parent setting is assigned first so the check below reads the value just loaded.
        ShowManageFolderPermissions.SelectedValue = Session("ShowManageFolderPermissions")
        AllowPermissionProp.SelectedValue = Session("AllowPermissionProp")
        ' When the parent is "False", the child is forced to False and locked. The stored child
        ' value is therefore overridden on screen, not kept, while the parent is off.
        If ShowManageFolderPermissions.SelectedValue = "False" Then
            AllowPermissionProp.SelectedValue = False
            AllowPermissionProp.Enabled = False
        Else
            AllowPermissionProp.Enabled = True
        End If

        NewPasswordListPermissions.SelectedValue = Session("NewPasswordListPermissions")
        ExportPrivatePasswordLists.SelectedValue = Session("ExportPrivatePasswordLists")
        CodePage.SelectedValue = Session("CodePage").ToString
        AddCreatorToTemplatePermissions.SelectedValue = Session("AddCreatorToTemplatePermissions")

        ' This value is not checked for empty. It must hold at least two colon-separated Boolean
        ' tokens, or the indexing below goes out of range.
        Dim copyFields As String() = Session("CopyTemplateFields").Split(CChar(":"))
        CopyTemplateFields.Items(0).Selected = copyFields(0)
        CopyTemplateFields.Items(1).Selected = copyFields(1)

        ' The session key here is ModifyPermissions (plural) while the control is
        ' ModifyPermission. It needs three Boolean tokens, one for each list item in order.
        Dim modifyPerm As String() = Session("ModifyPermissions").Split(CChar(":"))
        ModifyPermission.Items(0).Selected = modifyPerm(0)
        ModifyPermission.Items(1).Selected = modifyPerm(1)
        ModifyPermission.Items(2).Selected = modifyPerm(2)

        ' The two items of this list come from two separate Boolean session keys, not from one
        ' split value.
        APREnabled.Items(0).Selected = Session("APR_Shared_Enabled")
        APREnabled.Items(1).Selected = Session("APR_Private_Enabled")

        CopyMoveForViewAccess.SelectedValue = Session("CopyMoveForViewAccess")
        CopyMoveViewAllLists.SelectedValue = Session("CopyMoveViewAllLists")
        AllowMultiplePermissions.SelectedValue = Session("AllowMultiplePermissions")
        AllowViewPasswordListPermissions.SelectedValue = Session("AllowViewPasswordListPermissions")
        RestrictUserSearchToCommonGroups.SelectedValue = Session("RestrictUserSearchToCommonGroups")

        ' An empty stored value falls back to "0". The integer 0 is converted to that string on
        ' assignment.
        If Session("AutoListAdminAccess").ToString = "" Then
            AutoListAdminAccess.SelectedValue = 0
        Else
            AutoListAdminAccess.SelectedValue = Session("AutoListAdminAccess").ToString
        End If

        OverrideNewSharedPasswordListSettings.SelectedValue = Session("OverrideNewSharedPasswordListSettings")
        OverrideNewPrivatePasswordListSettings.SelectedValue = Session("OverrideNewPrivatePasswordListSettings")
        PreventSecAdminPLPermissions.SelectedValue = Session("PreventSecAdminPLPermissions")
        AutoSelectLinkTemplate.SelectedValue = Session("AutoSelectLinkTemplate")
        ExportSharedPasswordLists.SelectedValue = Session("ExportSharedPasswordLists")
        ShowAccountTypeLabel.SelectedValue = Session("ShowAccountTypeLabel")
        DeletedPasswordListAlert.SelectedValue = Session("DeletedPasswordListAlert")
        AllowUnlinkingTemplate.SelectedValue = Session("AllowUnlinkingTemplate")
        AllowImageChangeLinkingTemplate.SelectedValue = Session("AllowImageChangeLinkingTemplate")
        AddPrivatePasswordList.SelectedValue = Session("AddPrivatePasswordList")
        PrivatePasswordListTitle.Text = Session("PrivatePasswordListTitle")
        NestedPasswordLists.SelectedValue = Session("NestedPasswordLists")
        AddSharedPasswordList.SelectedValue = Session("AddSharedPasswordList")
        SharedPasswordListTitle.Text = Session("SharedPasswordListTitle")
        ShowAPIToggleAdmins.SelectedValue = Session("ShowAPIToggleAdmins")
        SyncLinkedPasswordDeleteStatus.SelectedValue = Session("SyncLinkedPasswordDeleteStatus")
        BadPasswordStrengthIndicator.SelectedValue = Session("BadPasswordStrengthIndicator")
        AutoClearClipboard.Text = Session("AutoClearClipboard")
        PasswordMaskingLength.Text = Session("PasswordMaskingLength")
        ShowSelfDestructPassword.SelectedValue = Session("ShowSelfDestructPassword")
        GuestCanCreatePasswords.SelectedValue = Session("GuestCanCreatePasswords")
        ViewCanCreatePasswords.SelectedValue = Session("ViewCanCreatePasswords")

        ' Three colon-separated Boolean tokens map to the three list items in order. An empty
        ' value selects all of them.
        If Session("HideFieldsRequestAccess").ToString <> "" Then
            Dim hide As String() = Session("HideFieldsRequestAccess").Split(CChar(":"))
            HideFieldsRequestAccess.Items(0).Selected = hide(0)    ' General Users
            HideFieldsRequestAccess.Items(1).Selected = hide(1)    ' Password Admins
            HideFieldsRequestAccess.Items(2).Selected = hide(2)    ' Security Admins
        Else
            HideFieldsRequestAccess.Items(0).Selected = True    ' General Users
            HideFieldsRequestAccess.Items(1).Selected = True    ' Password Admins
            HideFieldsRequestAccess.Items(2).Selected = True    ' Security Admins
        End If

        ' EnableCompareScreen stores the checked items as a sum of weights: 1 for item 0, 5 for
        ' item 1 and 10 for item 2. Each test below lists the sums that contain its weight. For
        ' example, 11 = 1 + 10 selects items 0 and 2, and 16 selects all three. Any value outside
        ' these sums leaves every item unselected.
        If Session("EnableCompareScreen").ToString = "1" Or Session("EnableCompareScreen").ToString = "6" Or Session("EnableCompareScreen").ToString = "11" Or Session("EnableCompareScreen").ToString = "16" Then
            EnableCompareScreen.Items(0).Selected = True
        End If
        If Session("EnableCompareScreen").ToString = "5" Or Session("EnableCompareScreen").ToString = "6" Or Session("EnableCompareScreen").ToString = "15" Or Session("EnableCompareScreen").ToString = "16" Then
            EnableCompareScreen.Items(1).Selected = True
        End If
        If Session("EnableCompareScreen").ToString = "10" Or Session("EnableCompareScreen").ToString = "11" Or Session("EnableCompareScreen").ToString = "15" Or Session("EnableCompareScreen").ToString = "16" Then
            EnableCompareScreen.Items(2).Selected = True
        End If
        CompareScreenPasswordVisibility.SelectedValue = Session("CompareScreenPasswordVisibility")

        ' Only one auto-hide mode is shown at a time. The modes are checked in order: fixed time,
        ' then complexity, then length, and the first non-empty value wins. Its panel is shown and
        ' the radio list is set to "T", "C" or "L". The other modes' boxes are cleared so stale
        ' values are not posted back. If all three values are empty, none of these branches runs.
        If Session("AutoHidePasswords").ToString <> "" Then
            HP_SetTime.Style("Display") = "block"
            HP_Complexity.Style("Display") = "none"
            HP_Length.Style("Display") = "none"
            HidePasswordsRadioButton.SelectedValue = "T"
            AutoHidePasswords.Text = Session("AutoHidePasswords")
            VeryPoorComplexity.Text = ""
            WeakComplexity.Text = ""
            AverageComplexity.Text = ""
            StrongComplexity.Text = ""
            ExcellentComplexity.Text = ""
            LengthValue1.Text = ""
            HideIn1.Text = ""
            LengthValue2.Text = ""
            HideIn2.Text = ""
            LengthValue3.Text = ""
            HideIn3.Text = ""

        ElseIf Session("AutoHidePasswordsComplexity").ToString <> "" Then
            HP_SetTime.Style("Display") = "none"
            HP_Complexity.Style("Display") = "block"
            HP_Length.Style("Display") = "none"
            HidePasswordsRadioButton.SelectedValue = "C"
            AutoHidePasswords.Text = ""
            ' Five colon-separated values, one per complexity band from very poor to excellent.
            Dim complexity As String() = Session("AutoHidePasswordsComplexity").Split(CChar(":"))
            VeryPoorComplexity.Text = complexity(0)
            WeakComplexity.Text = complexity(1)
            AverageComplexity.Text = complexity(2)
            StrongComplexity.Text = complexity(3)
            ExcellentComplexity.Text = complexity(4)
            LengthValue1.Text = ""
            HideIn1.Text = ""
            LengthValue2.Text = ""
            HideIn2.Text = ""
            LengthValue3.Text = ""
            HideIn3.Text = ""

        ElseIf Session("AutoHidePasswordsLength").ToString <> "" Then
            HP_SetTime.Style("Display") = "none"
            HP_Complexity.Style("Display") = "none"
            HP_Length.Style("Display") = "block"
            HidePasswordsRadioButton.SelectedValue = "L"
            AutoHidePasswords.Text = ""
            VeryPoorComplexity.Text = ""
            WeakComplexity.Text = ""
            AverageComplexity.Text = ""
            StrongComplexity.Text = ""
            ExcellentComplexity.Text = ""
            ' Six colon-separated values read as three pairs of a length threshold and its hide
            ' time. For example, "8:30:12:60:16:120" gives the pairs 8/30, 12/60 and 16/120.
            Dim length As String() = Session("AutoHidePasswordsLength").Split(CChar(":"))
            LengthValue1.Text = length(0)
            HideIn1.Text = length(1)
            LengthValue2.Text = length(2)
            HideIn2.Text = length(3)
            LengthValue3.Text = length(4)
            HideIn3.Text = length(5)
        End If

        PreventPersonalGenerator.SelectedValue = Session("PreventPersonalGenerator")
        DefaultPasswordGenerator.SelectedValue = Session("DefaultPasswordGenerator")
        PreventGeneratorChange.SelectedValue = Session("PreventGeneratorChange")
        FailedLoginAttemptsAlert.SelectedValue = Session("FailedLoginAttemptsAlert")
        ExcessiveEvents.Text = Session("ExcessiveEvents")
        ExcessiveMinutes.Text = Session("ExcessiveMinutes")
        FailedLoginThresholdCount.Text = Session("FailedLoginThresholdCount")
        FailedLoginThresholdTime.Text = Session("FailedLoginThresholdTime")
        SendAccessRequestsTo.SelectedValue = Session("SendAccessRequestsTo")
        SendAccessRequestsToSecurityAdmins.SelectedValue = Session("SendAccessRequestsToSecurityAdmins")

        ExportPasswordsAlert.SelectedValue = Session("AlertExportedPasswords").ToString
        EmailServer.Text = Session("MailServer").ToString
        PortNumber.Text = Session("MailServerPort").ToString
        UseMailboxtoSend.SelectedValue = Session("MB_SendViaMB")
        MB_SMTPAddress.Text = Session("MB_SMTPAddress").ToString
        MailTLS.SelectedValue = Session("MailTLS")

        ' The mailbox credential fields are filled only when sending through a mailbox is on.
        ' Otherwise their panel is hidden and the fields keep their markup defaults.
        If Session("MB_SendViaMB") = "True" Then
            UserName.Text = Session("MB_UserName").ToString
            ' A password-mode TextBox does not render its Text property, so the stored value is
            ' written into the rendered value attribute instead.
            Password.Attributes.Add("value", Session("MB_Password"))
            DomainName.Text = Session("MB_DomainName").ToString
            MailboxSettings.Style("Display") = "block"
        Else
            MailboxSettings.Style("Display") = "none"
        End If

        ProxyServer.Text = Session("ProxyServer").ToString
        ProxyUserName.Text = Session("ProxyUserName").ToString
        ' The same value-attribute approach is used so the proxy password box shows the stored
        ' value.
        ProxyPassword.Attributes.Add("value", Session("ProxyPassword").ToString)
        SyslogServer.Text = Session("SyslogServer").ToString
        SyslogServerPort.Text = Session("SyslogServerPort").ToString

        ADSyncAutoAddUsers.SelectedValue = Session("ADSyncAutoAddUsers")
        SyncADEnabledStatus.SelectedValue = Session("SyncADEnabledStatus")
        SyncADDeleteStatus.SelectedValue = Session("SyncADDeleteStatus")
        ADNoSecurityGroups.SelectedValue = Session("ADNoSecurityGroups")
        ADSyncInterval.SelectedValue = Session("ADSyncInterval")
        ' An interval of 0 means a fixed daily time stored as "hour:minute". For example, "02:30"
        ' selects hour "02" and minute "30". Any other interval disables both pickers and resets
        ' them to "00".
        If Session("ADSyncInterval") = 0 Then
            Dim adSyncScheduleDetails As String() = Session("ADSyncSchedule").Split(CChar(":"))
            AD_HourRadComboBox.SelectedValue = adSyncScheduleDetails(0)
            AD_MinuteRadComboBox.SelectedValue = adSyncScheduleDetails(1)
        Else
            AD_HourRadComboBox.Enabled = False
            AD_MinuteRadComboBox.Enabled = False
            AD_HourRadComboBox.SelectedValue = "00"
            AD_MinuteRadComboBox.SelectedValue = "00"
        End If

        SecurityGroupSyncPause.Text = Session("SecurityGroupSyncPause")
        ValidateADPasswordsInSync.SelectedValue = Session("ValidateADPasswordsInSync")
        AllowADActions.SelectedValue = Session("AllowADActions")
        DelayPasswordResetTasks.Text = Session("DelayPasswordResetTasks")
        AuthenticationOption.SelectedValue = Session("SystemWideAuthenticationOption")
        ScramblePadMinPinLength.Text = Session("ScramblePadMinPinLength")
        AutoPopManualUserID.SelectedValue = Session("AutoPopManualUserID")
        AutoPopSecurIDUserID.SelectedValue = Session("AutoPopSecurIDUserID")
        SecurIDUserIDReadOnly.SelectedValue = Session("SecurIDUserIDReadOnly")
        TempPinCodeLength.Text = Session("TempPinCodeLength")
        TempPinCodeExpires.Text = Session("TempPinCodeExpires")
        FormsSecurIDOnly.SelectedValue = Session("FormsSecurIDOnly")
        DisableFormsPasswordResets.SelectedValue = Session("DisableFormsPasswordResets")
        TwoStepADAuthentication.SelectedValue = Session("TwoStepADAuthentication")
        SafeNetUsernameAutoPop.SelectedValue = Session("SafeNetUsernameAutoPop")
        SafeNetUsernameReadOnly.SelectedValue = Session("SafeNetUsernameReadOnly")
        AuthAnvilURL.Text = Session("AuthAnvilURL").ToString
        AuthAnvilSiteID.Text = Session("AuthAnvilSiteID").ToString
        AuthAnvilUsernameAutoPop.SelectedValue = Session("AuthAnvilUsernameAutoPop")
        AuthAnvilUsernameReadOnly.SelectedValue = Session("AuthAnvilUsernameReadOnly")
        BruteForceAttempts.Text = Session("BruteForceAttempts")
        TOTPMaxClockDrift.Text = Session("TOTPMaxClockDrift")
        TOTPDefaultTimeStep.Text = Session("TOTPDefaultTimeStep")
        HOTPLookAheadWindowSize.Text = Session("HOTPLookAheadWindowSize")
        HOTPDefaultOTPDigits.Text = Session("HOTPDefaultOTPDigits")

        Dim dt As DataTable
        ' Each returned row overwrites the same three boxes, so the last row wins. If no rows come
        ' back, the boxes keep their current content.
        dt = [Passwordstate].SystemSetting.QueryDuoSettings
        For Each row As DataRow In dt.Rows
            DuoIntegrationKey.Text = row("DuoIntegrationKey")

            ' The secret key box may be in single-line or password mode. Password mode does not
            ' render Text, so the value attribute is used in that case.
            If DuoSecretKey.TextMode = TextBoxMode.SingleLine Then
                DuoSecretKey.Text = row("DuoSecretKey")
            Else
                DuoSecretKey.Attributes.Add("value", row("DuoSecretKey"))
            End If

            DuoAPIHostName.Text = row("DuoAPIHostName")
        Next

        DuoUsernameReadOnly.SelectedValue = Session("DuoUsernameReadOnly")
        ShowDomainsLoginScreens.SelectedValue = Session("ShowDomainsLoginScreens")
        dt.Dispose()

        ' When anonymous AD access is enabled and the stored option is "0", the page displays
        ' option "1" instead. This runs after AuthenticationOption was first assigned so that it
        ' overrides that assignment.
        If Session("ADAnonymousEnabled") = True AndAlso Session("SystemWideAuthenticationOption") = "0" Then
            AuthenticationOption.SelectedValue = "1"
        End If

        ' Each row carries three parallel groups of SAML columns: unprefixed, Mobile and HA. Each
        ' group has a certificate type, certificate, IdP target URL and IdP issuer URL. With
        ' several rows, the last row wins.
        dt = [Passwordstate].SystemSetting.QuerySAMLSettings
        For Each row As DataRow In dt.Rows
            SAMLCertType.SelectedValue = row("SAMLCertType").ToString
            SAMLCertificate.Text = row("SAMLCertificate").ToString
            SAMLIDPTargetURL.Text = row("SAMLIDPTargetURL").ToString
            SAMLIDPIssuerURL.Text = row("SAMLIDPIssuerURL").ToString

            MobileSAMLCertType.SelectedValue = row("MobileSAMLCertType").ToString
            MobileSAMLCertificate.Text = row("MobileSAMLCertificate").ToString
            MobileSAMLIDPTargetURL.Text = row("MobileSAMLIDPTargetURL").ToString
            MobileSAMLIDPIssuerURL.Text = row("MobileSAMLIDPIssuerURL").ToString

            HASAMLCertType.SelectedValue = row("HASAMLCertType").ToString
            HASAMLCertificate.Text = row("HASAMLCertificate").ToString
            HASAMLIDPTargetURL.Text = row("HASAMLIDPTargetURL").ToString
            HASAMLIDPIssuerURL.Text = row("HASAMLIDPIssuerURL").ToString
        Next

        ' The RADIUS settings load the same way: the last row wins, and no rows leaves the boxes
        ' unchanged.
        dt = [Passwordstate].SystemSetting.QueryRADIUSSettings
        For Each row As DataRow In dt.Rows
            RADIUSServerIP.Text = row("RADIUSServerIP").ToString
            RADIUSServerPort.Text = row("RADIUSServerPort").ToString
            RADIUSSecret.Text = row("RADIUSSecret").ToString
            RADIUSRetries.Text = row("RADIUSRetries").ToString
            RADIUSSendTimeout.Text = row("RADIUSSendTimeout").ToString
            RADIUSReceiveTimeout.Text = row("RADIUSReceiveTimeout").ToString
            RADIUSTTL.Text = row("RADIUSTTL").ToString
        Next
        dt.Dispose()

        VirtualMachineType.SelectedValue = Session("VirtualMachineType")
        ManagedHostOfflineDays.Text = Session("ManagedHostOfflineDays")
        ManagedHostOfflineProcess.SelectedValue = Session("ManagedHostOfflineProcess")
        UnmanagedHostOfflineDays.Text = Session("UnmanagedHostOfflineDays")
        UnmanagedHostOfflineProcess.SelectedValue = Session("UnmanagedHostOfflineProcess")

        HBPingRequests.Text = Session("HBPingRequests")
        HBPingTimeout.Text = Session("HBPingTimeout")
        HBOpenPortTimeout.Text = Session("HBOpenPortTimeout")
        PingPacketSize.Text = Session("PingPacketSize")
        OpenTimeout.Text = Session("OpenTimeout")
        OperationTimeout.Text = Session("OperationTimeout")

        ' User Acceptance Policy
        UAPComboBox.SelectedValue = Session("PolicyAlertOption")

        dt = [Passwordstate].SystemSetting.QueryUserAcceptancePolicy
        ' A missing policy row records the current request path and the method name in
        ' Session("FunctionCall") for the error page. For example, it stores "Page = <request
        ' path>, Method = PopulateFields". The redirect passes False for endResponse, so the
        ' request is not ended and the rest of this method still runs.
        If dt.Rows.Count = 0 Then
            Session("FunctionCall") = "Page = " & Me.Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each row As DataRow In dt.Rows
                ' Stored policy HTML is passed through HtmlSanitizer with its default settings
                ' before it is loaded into the editor. A new sanitizer is built for each row.
                Dim sanitizer As New HtmlSanitizer
                RadEditor1.Content = sanitizer.Sanitize(row("UserAcceptancePolicy").ToString)
            Next
        End If
        dt.Dispose()

        MobileAccessEnabled.SelectedValue = Session("MobileAccessEnabled")

        ' When mobile access is "False", the default mobile permission is forced to False and
        ' locked. Otherwise the stored default is shown and the control is editable.
        If Session("MobileAccessEnabled") = "False" Then
            MobileAccessPermissionsDefault.SelectedValue = False
            MobileAccessPermissionsDefault.Enabled = False
        Else
            MobileAccessPermissionsDefault.SelectedValue = Session("MobileAccessPermissionsDefault")
            MobileAccessPermissionsDefault.Enabled = True
        End If

        MobileAuthenticationOption.SelectedValue = Session("MobileAuthenticationOption")
        MobileAccessPinCodeLength.SelectedValue = Session("MobileAccessPinCodeLength")
        MobileTimeout.Text = Session("MobileTimeout")
        MobileBrutForceAttempts.Text = Session("MobileBrutForceAttempts")
        MobileTheme.SelectedValue = Session("MobileTheme")

        CheckForNewUpdates.SelectedValue = Session("CheckForNewUpdates")
        ShowNewBuildsTo.SelectedValue = Session("ShowNewBuildsTo")

        PageTitle.Text = Session("PageTitle")
        HeaderColumnPadding.Text = Session("HeaderColumnPadding")

        ' A custom logo file name is appended to the logos folder. An empty name falls back to the
        ' bundled default image.
        If Session("CustomLogoFileName").ToString <> "" Then
            PasswordstateLogo.Attributes("src") = "/images/logos/" & Session("CustomLogoFileName").ToString
        Else
            PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
        End If

        DialogTitle.Text = Session("DialogTitle")
        If Session("DialogLogoFileName").ToString <> "" Then
            DialogLogo.Attributes("src") = "/images/logos/" & Session("DialogLogoFileName").ToString
        Else
            DialogLogo.Attributes("src") = "/images/logos/dialog_logo.png"
        End If

        ' Mobile logos come from a different folder than the page and dialog logos.
        If Session("MobileLogoFileName").ToString <> "" Then
            MobileLogo.Attributes("src") = "/mobile/images/" & Session("MobileLogoFileName").ToString
        Else
            MobileLogo.Attributes("src") = "/mobile/images/mobilelogo.png"
        End If

        MobileTitle.Text = Session("MobileTitle")

        ShowBuilNoToAllUsers.SelectedValue = Session("ShowBuilNoToAllUsers")
        HACheckForImages.Text = Session("HACheckForImages").ToString
        SendHAAccessEmail.SelectedValue = Session("SendHAAccessEmail").ToString

        Dim listOfRanges As String = [Passwordstate].Common.QueryAllowedIPRanges
        If listOfRanges <> "" Then
            Dim ranges As String() = listOfRanges.Trim.Split(CChar(","))    ' Split into string array
            ' Entries are typed as Object, so Trim is late-bound on each string element.
            For Each ip As Object In ranges
                AllowedIPRanges.Text += ip.Trim + Chr(13)
            Next
            ' remove any trailing carriage returns
            AllowedIPRanges.Text = AllowedIPRanges.Text.TrimEnd(CChar(vbCr))
        End If

        DeniedIPAuthOption.SelectedValue = Session("DeniedIPAuthOption")
        RemoteInactivityTimeout.Text = Session("RemoteInactivityTimeout")

        ' The same variable is reused for the API range list, and the entries are formatted the
        ' same way.
        listOfRanges = [Passwordstate].Common.QueryAPIAllowedIPRanges
        If listOfRanges <> "" Then
            Dim ranges As String() = listOfRanges.Trim.Split(CChar(","))    ' Split into string array
            For Each ip As Object In ranges
                APIAllowedIPRanges.Text += ip.Trim + Chr(13)
            Next
            ' remove any trailing carriage returns
            APIAllowedIPRanges.Text = APIAllowedIPRanges.Text.TrimEnd(CChar(vbCr))
        End If

        ' The emergency access ranges follow the same comma-to-line formatting.
        listOfRanges = [Passwordstate].Common.QueryEmergencyAccessAllowedIPRanges
        If listOfRanges <> "" Then
            Dim ranges As String() = listOfRanges.Trim.Split(CChar(","))    ' Split into string array
            For Each ip As Object In ranges
                EmergencyAllowedIPRanges.Text += ip.Trim + Chr(13)
            Next
            ' remove any trailing carriage returns
            EmergencyAllowedIPRanges.Text = EmergencyAllowedIPRanges.Text.TrimEnd(CChar(vbCr))
        End If

        PreventAPIKeyQS.SelectedValue = Session("PreventAPIKeyQS")
        AllowPreventAuditing.SelectedValue = Session("AllowPreventAuditing")
        AnonAPIAllowed.SelectedValue = Session("AnonAPIAllowed")
        WinAPIAllowed.SelectedValue = Session("WinAPIAllowed")

        ' With no rows the four API key boxes keep their current content. Otherwise, the last
        ' row's keys are shown.
        dt = [Passwordstate].SystemSetting.QuerySystemSettingsAPIKeys
        If dt.Rows.Count = 0 Then
        Else
            For Each row As DataRow In dt.Rows
                APIKey.Text = row("APIKey").ToString
                HostsAPIKey.Text = row("HostsAPIKey").ToString
                PasswordGeneratorAPIKey.Text = row("PasswordGeneratorAPIKey").ToString
                ReportingAPIKey.Text = row("ReportingAPIKey").ToString
            Next
        End If
        dt.Dispose()

        TrackingCodePosition.SelectedValue = Session("TrackingCodePosition")
        ' The tracking code is queried only when a position other than "0" is selected. InnerText
        ' HTML-encodes the code, so it appears as editable text rather than live markup.
        If Session("TrackingCodePosition") <> "0" Then
            editor.InnerText = [Passwordstate].SystemSetting.QueryUsageTrackingCode()
        End If

    End Sub

End Class
