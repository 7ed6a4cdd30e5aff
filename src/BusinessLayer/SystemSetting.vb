' Reads and writes the settings kept in the SystemSettings table and the logo images kept in
' Logos. UpdateSystemSettings turns its own parameter names into column names through reflection,
' pairs them by position with a values array, sends one parameterized UPDATE and then reloads the
' Session. The Query functions pass lists of those same column names to Database.Settings, so a
' column renamed in one place has to be renamed in the others. None of the UPDATE statements
' against SystemSettings has a WHERE clause, so each one writes every row of that table.
Imports System.Reflection

Namespace Passwordstate

    ''' <summary>
    ''' Every member is Shared and the class holds no fields, so nothing is kept between calls. All
    ''' state lives in the database and, after a full save, in the Session.
    ''' </summary>
    Public Class SystemSetting

        ''' <summary>
        ''' Stores every setting of the page in the "SystemSettings" row, each parameter in the column of
        ''' its own name (the name the Session gives it back under), then loads the Session again.
        ''' </summary>
        Public Shared Sub UpdateSystemSettings(
            CultureInfo As String, InactivityTimeout As String, NewPasswordListPermissions As String,
            MailServer As String, MailServerPort As String, MB_SMTPAddress As String, MB_SendViaMB As String,
            MB_UserName As String, MB_Password As String, MB_DomainName As String,
            ScramblePadMinPinLength As Integer, ADSyncAutoAddUsers As String, ADSyncSchedule As String,
            PolicyAlertOption As String, UserAcceptancePolicy As String, BadPasswordStrengthIndicator As String,
            UseRegExMatchingBadPasswords As String, RestrictUserSearchToCommonGroups As String,
            CheckForNewUpdates As String, ShowNewBuildsTo As String, SystemWideAuthenticationOption As String,
            FailedLoginAttemptsAlert As String, AutoClearClipboard As String, AutoListAdminAccess As String,
            ProxyServer As String, ExportPrivatePasswordLists As String, AutoHidePasswords As String,
            AutoHidePasswordsComplexity As String, AutoHidePasswordsLength As String,
            AlertExportedPasswords As String, ShowRecentActivityGridTo As String, ModifyPermissions As String,
            GuestCanCreatePasswords As String, SyncADEnabledStatus As String, SyncADDeleteStatus As String,
            AllowAuditPurging As String, SyncLinkedPasswordDeleteStatus As String, ProxyUserName As String,
            ProxyPassword As String, HACheckForImages As String, CodePage As String,
            SendAccessRequestsTo As String, PasswordMaskingLength As String, HideFieldsRequestAccess As String,
            ExcessiveEvents As String, ExcessiveMinutes As String, AutoPopManualUserID As String,
            SyslogServer As String, SyslogServerPort As String, CopyMoveForViewAccess As String,
            CopyMoveViewAllLists As String, AllowMultiplePermissions As String,
            AllowViewPasswordListPermissions As String, APIKey As String, MailTLS As String,
            ShowIconForURLFields As String, AllowedIPRanges As String, AutoPopSecurIDUserID As String,
            ADSyncInterval As String, ForceSSL As String, FailedLoginThresholdCount As String,
            FailedLoginThresholdTime As String, SiteURL As String, ValidateADPasswordsInSync As String,
            AllowADActions As String, NodeAnimationCount As String, SendAccessRequestsToSecurityAdmins As String,
            MobileAccessEnabled As String, MobileAccessPermissionsDefault As String,
            MobileAccessPinCodeLength As String, MobileTimeout As String, MobileBrutForceAttempts As String,
            SecurIDUserIDReadOnly As String, TempPinCodeLength As String, TempPinCodeExpires As String,
            APR_Shared_Enabled As Boolean, APR_Private_Enabled As Boolean, SendHAAccessEmail As String,
            AddCreatorToTemplatePermissions As String, PageTitle As String, DialogTitle As String,
            PasswordGenComplianceRetries As String, CopyTemplateFields As String, FormsSecurIDOnly As String,
            DeniedIPAuthOption As String, MobileAuthenticationOption As String, AuthAnvilURL As String,
            AuthAnvilSiteID As String, AuthAnvilUsernameAutoPop As String, AuthAnvilUsernameReadOnly As String,
            ADNoSecurityGroups As String, MaxReportSize As String, DelayPasswordResetTasks As String,
            BaseColor As String, BackgroundColor As String, AllowDocuments As String, DuoIntegrationKey As String,
            DuoSecretKey As String, DuoAPIHostName As String, DuoUsernameReadOnly As String,
            DisableFormsPasswordResets As String, ShowSelfDestructPassword As String,
            OverrideNewSharedPasswordListSettings As String, OverrideNewPrivatePasswordListSettings As String,
            RemoteInactivityTimeout As String, PreventSecAdminPLPermissions As String,
            TrackingCodePosition As String, EnableCompareScreen As String,
            CompareScreenPasswordVisibility As String, ShowBuilNoToAllUsers As String,
            AutoSelectLinkTemplate As String, ShowManageFolderPermissions As String,
            SecurityGroupSyncPause As String, ExportSharedPasswordLists As String,
            ViewCanCreatePasswords As String, APIAllowedIPRanges As String, HostsAPIKey As String,
            PasswordGeneratorAPIKey As String, ShowAccountTypeLabel As String, EmergencyAllowedIPRanges As String,
            DeletedPasswordListAlert As String, ShowDomainsLoginScreens As String,
            TwoStepADAuthentication As String, SafeNetUsernameAutoPop As String, SafeNetUsernameReadOnly As String,
            AllowUnlinkingTemplate As String, AllowImageChangeLinkingTemplate As String, MobileTitle As String,
            ManagedHostOfflineDays As String, ManagedHostOfflineProcess As String,
            UnmanagedHostOfflineDays As String, UnmanagedHostOfflineProcess As String, HBPingRequests As String,
            HBPingTimeout As String, HBOpenPortTimeout As String, DisableGuidedTour As String,
            HideEmailsInPermalinks As String, PingPacketSize As String, AllowPermissionProp As String,
            OpenTimeout As String, OperationTimeout As String, AddPrivatePasswordList As String,
            PrivatePasswordListTitle As String, BruteForceAttempts As String, TOTPMaxClockDrift As String,
            TOTPDefaultTimeStep As String, HOTPLookAheadWindowSize As String, HOTPDefaultOTPDigits As String,
            NestedPasswordLists As String, PreventAPIKeyQS As String, RADIUSServerIP As String,
            RADIUSServerPort As String, RADIUSSecret As String, RADIUSRetries As String,
            RADIUSSendTimeout As String, RADIUSReceiveTimeout As String, RADIUSTTL As String,
            SAMLCertificate As String, SAMLIDPTargetURL As String, SAMLIDPIssuerURL As String,
            AddSharedPasswordList As String, SharedPasswordListTitle As String, ShowAPIToggleAdmins As String,
            PreventPersonalGenerator As String, DefaultPasswordGenerator As String,
            PreventGeneratorChange As String, ODPNETFolder As String, AllowPreventAuditing As String,
            MobileTheme As String, HeaderColumnPadding As String, SAMLCertType As String,
            MobileSAMLCertificate As String, MobileSAMLIDPTargetURL As String, MobileSAMLIDPIssuerURL As String,
            MobileSAMLCertType As String, MaxDocumentSize As String, AllowedDocumentTypes As String,
            VirtualMachineType As String, ReportingAPIKey As String, AnonAPIAllowed As String,
            WinAPIAllowed As String, SortNavTree As String, HASAMLCertificate As String,
            HASAMLIDPTargetURL As String, HASAMLIDPIssuerURL As String, HASAMLCertType As String)
            ' The order here must match the parameter list exactly, because the loop pairs
            ' values(i) with parameters(i).Name. A value out of place is saved under its
            ' neighbour's column. An array shorter than the parameter list leaves the trailing
            ' columns unwritten, and a longer one makes parameters(i) throw
            ' IndexOutOfRangeException. To add a setting, add the parameter and the array entry at
            ' the same position, and give the table a column with the parameter's exact name.
            Dim values As Object() = {
                CultureInfo, InactivityTimeout, NewPasswordListPermissions, MailServer, MailServerPort, MB_SMTPAddress,
                MB_SendViaMB, MB_UserName, MB_Password, MB_DomainName, ScramblePadMinPinLength, ADSyncAutoAddUsers,
                ADSyncSchedule, PolicyAlertOption, UserAcceptancePolicy, BadPasswordStrengthIndicator,
                UseRegExMatchingBadPasswords, RestrictUserSearchToCommonGroups, CheckForNewUpdates, ShowNewBuildsTo,
                SystemWideAuthenticationOption, FailedLoginAttemptsAlert, AutoClearClipboard, AutoListAdminAccess,
                ProxyServer, ExportPrivatePasswordLists, AutoHidePasswords, AutoHidePasswordsComplexity,
                AutoHidePasswordsLength, AlertExportedPasswords, ShowRecentActivityGridTo, ModifyPermissions,
                GuestCanCreatePasswords, SyncADEnabledStatus, SyncADDeleteStatus, AllowAuditPurging,
                SyncLinkedPasswordDeleteStatus, ProxyUserName, ProxyPassword, HACheckForImages, CodePage,
                SendAccessRequestsTo, PasswordMaskingLength, HideFieldsRequestAccess, ExcessiveEvents, ExcessiveMinutes,
                AutoPopManualUserID, SyslogServer, SyslogServerPort, CopyMoveForViewAccess, CopyMoveViewAllLists,
                AllowMultiplePermissions, AllowViewPasswordListPermissions, APIKey, MailTLS, ShowIconForURLFields,
                AllowedIPRanges, AutoPopSecurIDUserID, ADSyncInterval, ForceSSL, FailedLoginThresholdCount,
                FailedLoginThresholdTime, SiteURL, ValidateADPasswordsInSync, AllowADActions, NodeAnimationCount,
                SendAccessRequestsToSecurityAdmins, MobileAccessEnabled, MobileAccessPermissionsDefault,
                MobileAccessPinCodeLength, MobileTimeout, MobileBrutForceAttempts, SecurIDUserIDReadOnly, TempPinCodeLength,
                TempPinCodeExpires, APR_Shared_Enabled, APR_Private_Enabled, SendHAAccessEmail,
                AddCreatorToTemplatePermissions, PageTitle, DialogTitle, PasswordGenComplianceRetries, CopyTemplateFields,
                FormsSecurIDOnly, DeniedIPAuthOption, MobileAuthenticationOption, AuthAnvilURL, AuthAnvilSiteID,
                AuthAnvilUsernameAutoPop, AuthAnvilUsernameReadOnly, ADNoSecurityGroups, MaxReportSize,
                DelayPasswordResetTasks, BaseColor, BackgroundColor, AllowDocuments, DuoIntegrationKey, DuoSecretKey,
                DuoAPIHostName, DuoUsernameReadOnly, DisableFormsPasswordResets, ShowSelfDestructPassword,
                OverrideNewSharedPasswordListSettings, OverrideNewPrivatePasswordListSettings, RemoteInactivityTimeout,
                PreventSecAdminPLPermissions, TrackingCodePosition, EnableCompareScreen, CompareScreenPasswordVisibility,
                ShowBuilNoToAllUsers, AutoSelectLinkTemplate, ShowManageFolderPermissions, SecurityGroupSyncPause,
                ExportSharedPasswordLists, ViewCanCreatePasswords, APIAllowedIPRanges, HostsAPIKey, PasswordGeneratorAPIKey,
                ShowAccountTypeLabel, EmergencyAllowedIPRanges, DeletedPasswordListAlert, ShowDomainsLoginScreens,
                TwoStepADAuthentication, SafeNetUsernameAutoPop, SafeNetUsernameReadOnly, AllowUnlinkingTemplate,
                AllowImageChangeLinkingTemplate, MobileTitle, ManagedHostOfflineDays, ManagedHostOfflineProcess,
                UnmanagedHostOfflineDays, UnmanagedHostOfflineProcess, HBPingRequests, HBPingTimeout, HBOpenPortTimeout,
                DisableGuidedTour, HideEmailsInPermalinks, PingPacketSize, AllowPermissionProp, OpenTimeout, OperationTimeout,
                AddPrivatePasswordList, PrivatePasswordListTitle, BruteForceAttempts, TOTPMaxClockDrift, TOTPDefaultTimeStep,
                HOTPLookAheadWindowSize, HOTPDefaultOTPDigits, NestedPasswordLists, PreventAPIKeyQS, RADIUSServerIP,
                RADIUSServerPort, RADIUSSecret, RADIUSRetries, RADIUSSendTimeout, RADIUSReceiveTimeout, RADIUSTTL,
                SAMLCertificate, SAMLIDPTargetURL, SAMLIDPIssuerURL, AddSharedPasswordList, SharedPasswordListTitle,
                ShowAPIToggleAdmins, PreventPersonalGenerator, DefaultPasswordGenerator, PreventGeneratorChange, ODPNETFolder,
                AllowPreventAuditing, MobileTheme, HeaderColumnPadding, SAMLCertType, MobileSAMLCertificate,
                MobileSAMLIDPTargetURL, MobileSAMLIDPIssuerURL, MobileSAMLCertType, MaxDocumentSize, AllowedDocumentTypes,
                VirtualMachineType, ReportingAPIKey, AnonAPIAllowed, WinAPIAllowed, SortNavTree, HASAMLCertificate,
                HASAMLIDPTargetURL, HASAMLIDPIssuerURL, HASAMLCertType}
            ' GetParameters returns the parameters in declaration order. Their names come from the
            ' compiled method, so renaming a parameter changes the column it writes.
            Dim parameters As ParameterInfo() = MethodBase.GetCurrentMethod().GetParameters()
            Dim assignments As New List(Of String)
            For i As Integer = 0 To values.Length - 1
                ' For i = 0 this gives "CultureInfo" = @p0. The double quotes keep the name's
                ' case, which PostgreSQL would otherwise fold to lower case, so the column must
                ' match the parameter name letter for letter.
                assignments.Add("""" & parameters(i).Name & """ = @p" & i)
                ' Every value is sent as text. CStr turns the Integer 4 into "4" and a Boolean
                ' True into "True". Concatenating "" turns a Nothing string into an empty string,
                ' so no parameter is passed as Nothing.
                values(i) = CStr(values(i)) & ""
            Next
            ' All assignments go out in one statement, so the settings are written together. The
            ' values array supplies @p0 onward in the same index order as the assignments.
            Database.Execute("UPDATE ""SystemSettings"" SET " & String.Join(", ", assignments), values)
            ' The reload comes after the write, not before, so a setting read back from the
            ' Session shows the value just saved.
            Common.LoadSessionVariables()
        End Sub

        ''' <summary>Stores a logo's file name and image (logoType TitleLogo, DialogLogo or MobileLogo); Nothing clears both.</summary>
        Public Shared Sub UpdateCustomLogo(fileName As String, content As Byte(), logoType As String)
            ' TitleLogo maps to CustomLogoFileName. Any other type names its column by appending
            ' FileName, so DialogLogo writes DialogLogoFileName and MobileLogo writes
            ' MobileLogoFileName. The type text goes into the statement as a column name, so a
            ' value with no matching column makes the UPDATE fail.
            Dim fileNameColumn As String = If(logoType = "TitleLogo", "CustomLogoFileName", logoType & "FileName")
            ' COALESCE stores an empty string in place of a null file name, so the column is
            ' cleared to an empty string rather than set to null.
            Database.Execute("UPDATE ""SystemSettings"" SET """ & fileNameColumn & """ = COALESCE(@p0, '')", fileName)
            ' The image row is found by LogoType. An UPDATE only changes existing rows, so a logo
            ' type with no Logos row gets its file name stored but no image.
            Database.Execute("UPDATE ""Logos"" SET ""Image"" = @p0 WHERE ""LogoType"" = @p1", content, logoType)
        End Sub

        ''' <summary>
        ''' Each name is a SystemSettings column, written by the UpdateSystemSettings parameter of
        ''' the same name. These three are the Duo keys and the API host name.
        ''' </summary>
        Public Shared Function QueryDuoSettings() As DataTable
            Return Database.Settings("DuoIntegrationKey", "DuoSecretKey", "DuoAPIHostName")
        End Function

        ''' <summary>
        ''' Three sets of four columns, one for each SAML configuration: the plain one, Mobile and
        ''' HA. Each set has a certificate, target URL, issuer URL and certificate type.
        ''' </summary>
        Public Shared Function QuerySAMLSettings() As DataTable
            Return Database.Settings("SAMLCertificate", "SAMLIDPTargetURL", "SAMLIDPIssuerURL", "SAMLCertType",
                                     "MobileSAMLCertificate", "MobileSAMLIDPTargetURL", "MobileSAMLIDPIssuerURL", "MobileSAMLCertType",
                                     "HASAMLCertificate", "HASAMLIDPTargetURL", "HASAMLIDPIssuerURL", "HASAMLCertType")
        End Function

        ''' <summary>
        ''' The seven RADIUS columns, from the server address and port through to the TTL, under the
        ''' names UpdateSystemSettings saves them with.
        ''' </summary>
        Public Shared Function QueryRADIUSSettings() As DataTable
            Return Database.Settings("RADIUSServerIP", "RADIUSServerPort", "RADIUSSecret", "RADIUSRetries", "RADIUSSendTimeout", "RADIUSReceiveTimeout", "RADIUSTTL")
        End Function

        ''' <summary>
        ''' The four API keys. The settings page's key buttons fill the matching fields with
        ''' RandomPassword.Generate.
        ''' </summary>
        Public Shared Function QuerySystemSettingsAPIKeys() As DataTable
            Return Database.Settings("APIKey", "HostsAPIKey", "PasswordGeneratorAPIKey", "ReportingAPIKey")
        End Function

        ''' <summary>
        ''' Unlike QueryUsageTrackingCode, this returns the DataTable itself, so an empty result
        ''' reaches the caller as a table with no rows.
        ''' </summary>
        Public Shared Function QueryUserAcceptancePolicy() As DataTable
            Return Database.Settings("UserAcceptancePolicy")
        End Function

        ''' <summary>
        ''' Reads the first column of the first row. An empty table makes Rows(0) throw
        ''' IndexOutOfRangeException instead of returning an empty string.
        ''' </summary>
        Public Shared Function QueryUsageTrackingCode() As String
            Return CStr(Database.Settings("UsageTrackingCode").Rows(0)(0))
        End Function

        ''' <summary>
        ''' UsageTrackingCode is not among the UpdateSystemSettings parameters, so a full settings
        ''' save leaves it unchanged. Like that method, this statement has no WHERE clause and sets
        ''' every row.
        ''' </summary>
        Public Shared Sub UpdateUsageTrackingCode(usageTrackingCode As String)
            Database.Execute("UPDATE ""SystemSettings"" SET ""UsageTrackingCode"" = @p0", usageTrackingCode)
        End Sub

    End Class

End Namespace
