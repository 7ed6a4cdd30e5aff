' Handles the two save buttons and the proxy password visibility toggle of the system settings
' admin page. Each save button first runs AuthenticationSettingsOkay, which refuses a chosen
' sign-in option whose server fields are blank. If that passes, it calls SaveSystemSettings, which
' flattens check lists, IP range boxes and logo files into strings and bytes and passes them in
' one positional call to SystemSetting.UpdateSystemSettings. The two buttons differ only in the
' Redirect flag handed to the client script SystemSettingsSaved. State between postbacks travels
' in hidden text boxes such as TitleLogoChanged, which are reset after a save, and in Session
' values that are compared with the new input.
Imports System.IO
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Passwordstate

Partial Class admin_systemsettings_default
    Inherits Page

    ''' <summary>
    ''' Saves and keeps the page open: False reaches the client script as the text 'False'.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        If AuthenticationSettingsOkay() Then
            SaveSystemSettings(False)
        End If
    End Sub

    ''' <summary>
    ''' Same path as SaveButton_Click, but passes True, so SystemSettingsSaved receives 'True'.
    ''' </summary>
    Protected Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click

        If AuthenticationSettingsOkay() Then
            SaveSystemSettings(True)
        End If
    End Sub

    ''' <summary>
    ''' Runs every check instead of stopping at the first failure, so one click can raise several
    ''' alerts. It returns False if any check found a required server field blank. The normal
    ''' sign-in option and the denied-IP sign-in option are tested against the same server fields.
    ''' </summary>
    Function AuthenticationSettingsOkay() As Boolean
        Dim goodToSave As Boolean = True

        ' Matches on the displayed item text, not the item value, so these strings must equal the
        ' list item texts exactly for the check to take effect.
        If (AuthenticationOption.SelectedItem.Text = "Manual AD and AuthAnvil Authentication" Or AuthenticationOption.SelectedItem.Text = "AuthAnvil Authentication") AndAlso AuthAnvilURL.Text = "" Then
            goodToSave = False
            RadAjaxManager1.Alert("Please ensure your AuthAnvil Server Settings are specified correctly on the Authentication Options tab before continuing.")
        End If

        If (AuthenticationOption.SelectedItem.Text = "Manual AD and Duo Push Authentication" Or AuthenticationOption.SelectedItem.Text = "Duo Push Authentication") AndAlso DuoAPIHostName.Text = "" Then
            goodToSave = False
            RadAjaxManager1.Alert("Please ensure your DUO API Settings are specified correctly on the Authentication Options tab before continuing.")
        End If

        If (DeniedIPAuthOption.SelectedItem.Text = "Manual AD and AuthAnvil Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "AuthAnvil Authentication") AndAlso AuthAnvilURL.Text = "" Then
            goodToSave = False
            RadAjaxManager1.Alert("Please ensure your AuthAnvil Server Settings are specified correctly on the Authentication Options tab before continuing.")
        End If

        If (DeniedIPAuthOption.SelectedItem.Text = "Manual AD and Duo Push Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "Duo Push Authentication") AndAlso DuoAPIHostName.Text = "" Then
            goodToSave = False
            RadAjaxManager1.Alert("Please ensure your DUO API Settings are specified correctly on the Authentication Options tab before continuing.")
        End If

        If (DeniedIPAuthOption.SelectedItem.Text = "Manual AD and RADIUS Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "RADIUS Authentication") AndAlso RADIUSServerIP.Text = "" Then
            goodToSave = False
            RadAjaxManager1.Alert("Please ensure your RADIUS Settings are specified correctly on the Authentication Options tab before continuing.")
        End If

        ' True only when no check cleared the flag; the callers skip SaveSystemSettings entirely
        ' on False.
        Return goodToSave
    End Function

    ''' <summary>
    ''' Redirect is not used for saving; it only ends up in the startup script. Nothing is stored
    ''' when the policy text is too long or when ValidateScrambleDetails fails.
    ''' </summary>
    Sub SaveSystemSettings(ByVal Redirect As Boolean)
        Dim returnURL As String = ""
        Dim signoutURL As String = ""

        Dim allowedIPRangeList As String = ""
        Dim apiAllowedIPRangeList As String = ""
        Dim emergencyAllowedIPRangeList As String = ""

        ' Stays 4 when the box holds non-numeric text, but in that case ValidateScrambleDetails is
        ' expected to stop the save anyway.
        Dim minPinLength As Integer = 4

        ' Writing the value back normalises the box, so "06" becomes "6". A blank box falls back
        ' to 4 and shows it. Other text is left for ValidateScrambleDetails to refuse.
        If IsNumeric(ScramblePadMinPinLength.Text) Then
            minPinLength = CInt(ScramblePadMinPinLength.Text)
            ScramblePadMinPinLength.Text = CInt(ScramblePadMinPinLength.Text)
        ElseIf ScramblePadMinPinLength.Text = "" Then
            minPinLength = 4
            ScramblePadMinPinLength.Text = 4
        End If

        ' Response.Redirect with one argument ends the response, so an over-long policy skips both
        ' the save and the closing script.
        If RadEditor1.Content.Length > 5000 Then
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
        ElseIf ValidateScrambleDetails() Then

            Dim autoHidePasswordsValue As String = ""
            Dim complexityHidePasswords As String = ""
            Dim multipleLengthHidePasswords As String = ""

            ' Exactly one of the three strings is filled, matching the chosen mode; any other
            ' selected value leaves all three empty. Each string is colon-joined, for example five
            ' complexity boxes holding 10, 20, 30, 40 and 50 give "10:20:30:40:50".
            Select Case HidePasswordsRadioButton.SelectedValue

                Case "T"
                    autoHidePasswordsValue = AutoHidePasswords.Text
                    complexityHidePasswords = ""
                    multipleLengthHidePasswords = ""
                Case "C"
                    autoHidePasswordsValue = ""
                    complexityHidePasswords = VeryPoorComplexity.Text & ":" & WeakComplexity.Text & ":" & AverageComplexity.Text & ":" & StrongComplexity.Text & ":" & ExcellentComplexity.Text
                    multipleLengthHidePasswords = ""
                Case "L"
                    autoHidePasswordsValue = ""
                    complexityHidePasswords = ""
                    ' Three length/delay pairs in fixed order, for example "8:30:12:60:16:90".
                    multipleLengthHidePasswords = LengthValue1.Text & ":" & HideIn1.Text & ":" & LengthValue2.Text & ":" & HideIn2.Text & ":" & LengthValue3.Text & ":" & HideIn3.Text
            End Select

            ' Concatenating a Boolean with a string yields "True" or "False", so ticking items 0
            ' and 2 gives "True:False:True". The lists must have at least as many items as the
            ' indexes read here.
            Dim modifyOptions As String = ModifyPermission.Items(0).Selected & ":" & ModifyPermission.Items(1).Selected & ":" & ModifyPermission.Items(2).Selected
            Dim showRecentActivityTo As String = ""
            showRecentActivityTo = ShowRecentActivityGridTo.Items(0).Selected & ":" & ShowRecentActivityGridTo.Items(1).Selected & ":" & ShowRecentActivityGridTo.Items(2).Selected & ":" & ShowRecentActivityGridTo.Items(3).Selected & ":" & ShowRecentActivityGridTo.Items(4).Selected

            Dim hideFields As String = ""
            hideFields = HideFieldsRequestAccess.Items(0).Selected & ":" & HideFieldsRequestAccess.Items(1).Selected & ":" & HideFieldsRequestAccess.Items(2).Selected

            'Save the logo just specified for the Title Bar
            If TitleLogoChanged.Text = "True" Then
                ' A blank hidden file name means the logo was removed, so the stored title logo is
                ' cleared by passing Nothing for the name and the bytes.
                If HiddenTitleLogoFileName.Text = "" Then
                    SystemSetting.UpdateCustomLogo(Nothing, Nothing, "TitleLogo")
                Else
                    ' The hidden file name comes back from the client, so the mapped path is
                    ' checked with IsInsideFolder before reading. A name like "..\x.png" resolves
                    ' outside the logos folder and is not read.
                    Dim savedLogoFullPath As String = Server.MapPath("/images/logos/" + HiddenTitleLogoFileName.Text)

                    ' When the file is missing or outside the folder, nothing is stored, but the
                    ' flag below is still reset.
                    If IsInsideFolder(savedLogoFullPath, Server.MapPath("/images/logos/")) AndAlso File.Exists(savedLogoFullPath) Then
                        ' Read the uploaded logo file and convert it in to byte[]
                        Dim imageContent As Byte() = File.ReadAllBytes(savedLogoFullPath)
                        SystemSetting.UpdateCustomLogo(HiddenTitleLogoFileName.Text, imageContent, "TitleLogo")

                        imageContent = Nothing
                    End If
                End If

                If HiddenTitleLogoFileName.Text <> "" Then
                    ' The header image is pointed at the hidden file name whether or not the
                    ' earlier path and existence check passed.
                    PasswordstateLogo.Attributes("src") = "/images/logos/" + HiddenTitleLogoFileName.Text
                Else
                    PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
                End If

                ' Resetting the flag stops a later save on the same page from uploading the same
                ' logo again.
                TitleLogoChanged.Text = "False"
            End If

            'Save the logo just specified for the Dialog Windows
            If DialogLogoChanged.Text = "True" Then
                ' Same flow as the title logo, stored under "DialogLogo"; no image on this page is
                ' updated for it.
                If HiddenDialogLogoFileName.Text = "" Then
                    SystemSetting.UpdateCustomLogo(Nothing, Nothing, "DialogLogo")
                Else
                    Dim savedLogoFullPath As String = Server.MapPath("/images/logos/" + HiddenDialogLogoFileName.Text)

                    If IsInsideFolder(savedLogoFullPath, Server.MapPath("/images/logos/")) AndAlso File.Exists(savedLogoFullPath) Then
                        ' Read the uploaded logo file and convert it in to byte[]
                        Dim imageContent As Byte() = File.ReadAllBytes(savedLogoFullPath)
                        SystemSetting.UpdateCustomLogo(HiddenDialogLogoFileName.Text, imageContent, "DialogLogo")

                        imageContent = Nothing
                    End If
                End If

                DialogLogoChanged.Text = "False"
            End If

            'Save the logo just specified for the Mobile Access Website
            If MobileLogoChanged.Text = "True" Then
                If HiddenMobileLogoFileName.Text = "" Then
                    SystemSetting.UpdateCustomLogo(Nothing, Nothing, "MobileLogo")
                Else
                    ' Mobile logos are read from and confined to /mobile/images/ rather than
                    ' /images/logos/.
                    Dim savedLogoFullPath As String = Server.MapPath("/mobile/images/" + HiddenMobileLogoFileName.Text)

                    If IsInsideFolder(savedLogoFullPath, Server.MapPath("/mobile/images/")) AndAlso File.Exists(savedLogoFullPath) Then
                        ' Read the uploaded logo file and convert it in to byte[]
                        Dim imageContent As Byte() = File.ReadAllBytes(savedLogoFullPath)
                        SystemSetting.UpdateCustomLogo(HiddenMobileLogoFileName.Text, imageContent, "MobileLogo")

                        imageContent = Nothing
                    End If
                End If

                MobileLogoChanged.Text = "False"
            End If

            Dim allowedAddresses As String
            If AllowedIPRanges.Text <> "" Then
                For Each allowedAddresses In ReplaceNewlines(AllowedIPRanges.Text, vbLf).Split(Chr(10))
                    If allowedAddresses <> "" Then
                        allowedIPRangeList = allowedIPRangeList & allowedAddresses & ","
                    End If
                Next

                ' Drops the trailing comma; a box holding only blank lines ends as an empty
                ' string.
                allowedIPRangeList = allowedIPRangeList.TrimEnd(","c)
            End If

            If APIAllowedIPRanges.Text <> "" Then
                ' The same split-and-join as above, applied to the API address box;
                ' allowedAddresses is reused as the loop variable.
                For Each allowedAddresses In ReplaceNewlines(APIAllowedIPRanges.Text, vbLf).Split(Chr(10))
                    If allowedAddresses <> "" Then
                        apiAllowedIPRangeList = apiAllowedIPRangeList & allowedAddresses & ","
                    End If
                Next

                apiAllowedIPRangeList = apiAllowedIPRangeList.TrimEnd(","c)
            End If

            If EmergencyAllowedIPRanges.Text <> "" Then
                For Each allowedAddresses In ReplaceNewlines(EmergencyAllowedIPRanges.Text, vbLf).Split(Chr(10))
                    If allowedAddresses <> "" Then
                        emergencyAllowedIPRangeList = emergencyAllowedIPRangeList & allowedAddresses & ","
                    End If
                Next

                emergencyAllowedIPRangeList = emergencyAllowedIPRangeList.TrimEnd(","c)
            End If

            Dim copyTemplateFieldsSetting As String = ""
            ' Two flags joined the same way as modifyOptions, for example "True:False".
            copyTemplateFieldsSetting = CopyTemplateFields.Items(0).Selected & ":" & CopyTemplateFields.Items(1).Selected

            Dim portNumberValue As String = ""

            ' A blank port is saved as 25 rather than as an empty string.
            If PortNumber.Text = "" Then
                portNumberValue = "25"
            Else
                portNumberValue = PortNumber.Text
            End If

            ' The weights 1, 5 and 10 give every combination a distinct sum. Ticking items 0 and 2
            ' gives 11, all three give 16, and none gives 0.
            Dim enableCompareScreenSum As Integer = 0

            If EnableCompareScreen.Items(0).Selected Then
                enableCompareScreenSum = enableCompareScreenSum + 1
            End If
            If EnableCompareScreen.Items(1).Selected Then
                enableCompareScreenSum = enableCompareScreenSum + 5
            End If
            If EnableCompareScreen.Items(2).Selected Then
                enableCompareScreenSum = enableCompareScreenSum + 10
            End If

            'We are changing to Disable LOD, so we need to check that setting
            If NestedPasswordLists.SelectedValue = "True" Then
                ' Only the change from the Session value "False" to a selected "True" triggers the
                ' call, so saving with the setting already "True" does not call it again.
                If Session("NestedPasswordLists") = "False" Then
                    Passwordstate.User.DisableLODForAllUsers()
                End If
            End If

            ' Runs only when the site URL differs from the value held in Session, so an unchanged
            ' URL is not added again.
            If SiteURL.Text <> Session("SiteURL") Then
                Dim siteURLFromTextBox As String = ""

                siteURLFromTextBox = SiteURL.Text
                ' Both scheme prefixes are removed wherever they appear, then the text from the
                ' last colon onward is dropped. A value ending in ":9119" therefore loses its
                ' port, and a value with no colon is kept whole.
                siteURLFromTextBox = siteURLFromTextBox.Replace("http://", "")
                siteURLFromTextBox = siteURLFromTextBox.Replace("https://", "")

                If siteURLFromTextBox.Contains(":") Then
                    siteURLFromTextBox = siteURLFromTextBox.Substring(0, siteURLFromTextBox.LastIndexOf(":"))
                End If

                'Default the URL to be ignored in the BE upon save
                BrowserExtension.AddIgnoredURL(siteURLFromTextBox, "0", "0", "True")
            End If

            ' Arguments are positional, so their order must match the parameter list of
            ' UpdateSystemSettings exactly. A control moved by one place would store its value
            ' under another setting without any error.
            SystemSetting.UpdateSystemSettings(LocaleComboBox.SelectedValue, InactivityTimeout.Text, NewPasswordListPermissions.SelectedValue, EmailServer.Text, portNumberValue, MB_SMTPAddress.Text, UseMailboxtoSend.SelectedValue, UserName.Text, Password.Text, DomainName.Text,
                                               minPinLength, ADSyncAutoAddUsers.SelectedValue, AD_HourRadComboBox.SelectedValue & ":" & AD_MinuteRadComboBox.SelectedValue, UAPComboBox.SelectedValue, RadEditor1.Content,
                                               BadPasswordStrengthIndicator.SelectedValue, UseRegExMatchingBadPasswords.SelectedValue, RestrictUserSearchToCommonGroups.SelectedValue,
                                               CheckForNewUpdates.SelectedValue, ShowNewBuildsTo.SelectedValue, AuthenticationOption.SelectedValue, FailedLoginAttemptsAlert.SelectedValue, AutoClearClipboard.Text, AutoListAdminAccess.SelectedValue,
                                               ProxyServer.Text, ExportPrivatePasswordLists.SelectedValue, autoHidePasswordsValue, complexityHidePasswords, multipleLengthHidePasswords, ExportPasswordsAlert.SelectedValue, showRecentActivityTo,
                                               modifyOptions, GuestCanCreatePasswords.SelectedValue, SyncADEnabledStatus.SelectedValue, SyncADDeleteStatus.SelectedValue, AllowAuditPurging.SelectedValue, SyncLinkedPasswordDeleteStatus.SelectedValue,
                                               ProxyUserName.Text, ProxyPassword.Text, HACheckForImages.Text, CodePage.SelectedValue, SendAccessRequestsTo.SelectedValue, PasswordMaskingLength.Text, hideFields,
                                               ExcessiveEvents.Text, ExcessiveMinutes.Text, AutoPopManualUserID.SelectedValue, SyslogServer.Text, SyslogServerPort.Text, CopyMoveForViewAccess.SelectedValue, CopyMoveViewAllLists.SelectedValue,
                                               AllowMultiplePermissions.SelectedValue, AllowViewPasswordListPermissions.SelectedValue, APIKey.Text, MailTLS.SelectedValue, ShowIconForURLFields.SelectedValue, allowedIPRangeList,
                                               AutoPopSecurIDUserID.SelectedValue, ADSyncInterval.SelectedValue, ForceSSL.SelectedValue, FailedLoginThresholdCount.Text, FailedLoginThresholdTime.Text, SiteURL.Text,
                                               ValidateADPasswordsInSync.SelectedValue, AllowADActions.SelectedValue, NodeAnimationCount.Text, SendAccessRequestsToSecurityAdmins.SelectedValue,
                                               MobileAccessEnabled.SelectedValue, MobileAccessPermissionsDefault.SelectedValue, MobileAccessPinCodeLength.SelectedValue, MobileTimeout.Text, MobileBrutForceAttempts.Text, SecurIDUserIDReadOnly.SelectedValue,
                                               TempPinCodeLength.Text, TempPinCodeExpires.Text, APREnabled.Items(0).Selected, APREnabled.Items(1).Selected, SendHAAccessEmail.SelectedValue, AddCreatorToTemplatePermissions.SelectedValue,
                                               PageTitle.Text, DialogTitle.Text, PasswordGenComplianceRetries.Text, copyTemplateFieldsSetting, FormsSecurIDOnly.SelectedValue, DeniedIPAuthOption.SelectedValue, MobileAuthenticationOption.SelectedValue,
                                               AuthAnvilURL.Text, AuthAnvilSiteID.Text, AuthAnvilUsernameAutoPop.SelectedValue, AuthAnvilUsernameReadOnly.SelectedValue, ADNoSecurityGroups.SelectedValue, MaxReportSize.SelectedValue, DelayPasswordResetTasks.Text,
                                               System.Drawing.ColorTranslator.ToHtml(BasePalettePreview.SelectedColor), System.Drawing.ColorTranslator.ToHtml(BackgroundPalettePreview.SelectedColor), AllowDocuments.SelectedValue, DuoIntegrationKey.Text,
                                               DuoSecretKey.Text, DuoAPIHostName.Text, DuoUsernameReadOnly.SelectedValue, DisableFormsPasswordResets.SelectedValue, ShowSelfDestructPassword.SelectedValue, OverrideNewSharedPasswordListSettings.SelectedValue,
                                               OverrideNewPrivatePasswordListSettings.SelectedValue, RemoteInactivityTimeout.Text, PreventSecAdminPLPermissions.SelectedValue, TrackingCodePosition.SelectedValue, CStr(enableCompareScreenSum), CompareScreenPasswordVisibility.SelectedValue,
                                               ShowBuilNoToAllUsers.SelectedValue, AutoSelectLinkTemplate.SelectedValue, ShowManageFolderPermissions.SelectedValue, SecurityGroupSyncPause.Text, ExportSharedPasswordLists.SelectedValue,
                                               ViewCanCreatePasswords.SelectedValue, apiAllowedIPRangeList, HostsAPIKey.Text, PasswordGeneratorAPIKey.Text, ShowAccountTypeLabel.SelectedValue, emergencyAllowedIPRangeList, DeletedPasswordListAlert.SelectedValue,
                                               ShowDomainsLoginScreens.SelectedValue, TwoStepADAuthentication.SelectedValue, SafeNetUsernameAutoPop.SelectedValue, SafeNetUsernameReadOnly.SelectedValue, AllowUnlinkingTemplate.SelectedValue,
                                               AllowImageChangeLinkingTemplate.SelectedValue, MobileTitle.Text, ManagedHostOfflineDays.Text, ManagedHostOfflineProcess.SelectedValue, UnmanagedHostOfflineDays.Text,
                                               UnmanagedHostOfflineProcess.SelectedValue, HBPingRequests.Text, HBPingTimeout.Text, HBOpenPortTimeout.Text, DisableGuidedTour.SelectedValue, HideEmailsInPermalinks.SelectedValue,
                                               PingPacketSize.Text, AllowPermissionProp.SelectedValue, OpenTimeout.Text, OperationTimeout.Text, AddPrivatePasswordList.SelectedValue, PrivatePasswordListTitle.Text,
                                               BruteForceAttempts.Text, TOTPMaxClockDrift.Text, TOTPDefaultTimeStep.Text, HOTPLookAheadWindowSize.Text, HOTPDefaultOTPDigits.Text, NestedPasswordLists.SelectedValue, PreventAPIKeyQS.SelectedValue,
                                               RADIUSServerIP.Text, RADIUSServerPort.Text, RADIUSSecret.Text, RADIUSRetries.Text, RADIUSSendTimeout.Text, RADIUSReceiveTimeout.Text, RADIUSTTL.Text,
                                               SAMLCertificate.Text, SAMLIDPTargetURL.Text, SAMLIDPIssuerURL.Text, AddSharedPasswordList.SelectedValue, SharedPasswordListTitle.Text, ShowAPIToggleAdmins.SelectedValue,
                                               PreventPersonalGenerator.SelectedValue, DefaultPasswordGenerator.SelectedValue, PreventGeneratorChange.SelectedValue, ODPNETFolder.Text, AllowPreventAuditing.SelectedValue, MobileTheme.SelectedValue,
                                               HeaderColumnPadding.Text, SAMLCertType.SelectedValue, MobileSAMLCertificate.Text, MobileSAMLIDPTargetURL.Text, MobileSAMLIDPIssuerURL.Text, MobileSAMLCertType.SelectedValue,
                                               MaxDocumentSize.SelectedValue, AllowedDocumentTypes.Text, VirtualMachineType.SelectedValue, ReportingAPIKey.Text, AnonAPIAllowed.SelectedValue, WinAPIAllowed.SelectedValue, SortNavTree.SelectedValue,
                                               HASAMLCertificate.Text, HASAMLIDPTargetURL.Text, HASAMLIDPIssuerURL.Text, HASAMLCertType.SelectedValue)

            ' Position "0" means no tracking code, so any stored code is cleared. Otherwise the
            ' text of the hidden element is saved.
            If TrackingCodePosition.SelectedValue <> "0" Then
                SystemSetting.UpdateUsageTrackingCode(HiddenUsageTrackingCode.InnerText)
            Else
                SystemSetting.UpdateUsageTrackingCode("")
            End If
        End If

        ' Runs after a successful save and also when ValidateScrambleDetails refused the input, so
        ' the client script is called in both cases. Redirect is concatenated as "True" or "False"
        ' inside quotes.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", "SystemSettingsSaved('" & Redirect & "');", True)
    End Sub

    ''' <summary>
    ''' CRLF is replaced first so that a Windows line break becomes one separator rather than two.
    ''' Lone LF and lone CR are then replaced in turn.
    ''' </summary>
    Private Function ReplaceNewlines(blockOfText As String, replaceWith As String) As String
        Dim replacedText As String = blockOfText.Replace(vbCrLf, replaceWith).Replace(vbLf, replaceWith).Replace(vbCr, replaceWith)
        Return replacedText
    End Function

    ''' <summary>
    ''' Both paths are resolved with GetFullPath, so ".." segments are collapsed before the
    ''' comparison. A separator is appended to the base so that a sibling such as "logos2" does not
    ''' match the prefix "logos". The comparison ignores case.
    ''' </summary>
    Private Function IsInsideFolder(fullPath As String, baseFolder As String) As Boolean
        Dim basePath As String = Path.GetFullPath(baseFolder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Return Path.GetFullPath(fullPath).StartsWith(basePath, System.StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Flips the proxy password box between masked and plain text and swaps the button icon to
    ''' match.
    ''' </summary>
    Protected Sub VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles VisibilityButton.Click

        If ProxyPassword.TextMode = TextBoxMode.SingleLine Then
            ProxyPassword.TextMode = TextBoxMode.Password
            VisibilityButton.ImageUrl = "~/images/zoomin.png"
            ' A TextBox in Password mode does not render its Text, so copying the value into the
            ' value attribute keeps the typed password in the box after the postback. The
            ' plain-text branch does the same.
            ProxyPassword.Attributes.Add("value", ProxyPassword.Text)
            ProxyPassword.Focus()
        Else
            ProxyPassword.TextMode = TextBoxMode.SingleLine
            VisibilityButton.ImageUrl = "~/images/zoomout.png"
            ProxyPassword.Attributes.Add("value", ProxyPassword.Text)
            ProxyPassword.Focus()
        End If
    End Sub

End Class
