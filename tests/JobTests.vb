' Exercises each job of the settings page over plain HTTP through PageClient, with no script
' running. A test may first change the settings row by SQL; it then opens the page, posts the form
' back with chosen fields changed, a button named or a control given as the event target, and
' checks the returned markup, the stored row, the database or files. The constructor reloads the
' database, and because xUnit builds a new instance for every test, each test starts from the
' seeded row. Fields and Disabled are also called from RuleTests.
Imports System.Text.Json

''' <summary>One test per job of the page (J1–J14 in ../shared/jobs.md), through the running page.</summary>
Public Class JobTests

    Sub New()
        ' Without this reload, saves from one test would leak into the next test's expected
        ' values.
        PageClient.ResetDatabase()
    End Sub

    ''' <summary>Form field changes from name/value pairs.</summary>
    Friend Shared Function Fields(ParamArray pairs As String()) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        ' Pairs are read two at a time, so an odd count throws IndexOutOfRangeException on the
        ' last key, and a repeated name keeps its last value: Fields("A", "1", "A", "2") gives
        ' A=2.
        For i = 0 To pairs.Length - 1 Step 2
            d(pairs(i)) = pairs(i + 1)
        Next
        Return d
    End Function

    Friend Shared Function Options(page As PageClient, id As String) As String()
        ' Values come back in document order; an unknown id gives an empty array, and an option
        ' without a value attribute gives Nothing.
        Return page.Document.QuerySelectorAll("#" & id & " option").Select(Function(o) o.GetAttribute("value")).ToArray()
    End Function

    Friend Shared Function Disabled(page As PageClient, selector As String) As Boolean
        ' Only the presence of the attribute counts, whatever its value; a selector that matches
        ' nothing throws NullReferenceException.
        Return page.Document.QuerySelector(selector).HasAttribute("disabled")
    End Function

    <Fact> Sub J1_OpenShowsStoredSettings()
        ' The policy gets a script tag and the ranges are stored comma-separated, so the checks
        ' below can see the script left out of the editor and the ranges shown one per line.
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""UserAcceptancePolicy"" = '<p>Hi</p><script>x()</script>', ""AllowedIPRanges"" = '10.1.1.1, 10.2.0.0/16'")
        Dim page = New PageClient().Open()
        Assert.Equal("20", page.Value("InactivityTimeout"))
        Assert.Equal("DIWJ8X6AEYOR5OMC6TQ1", page.Value("DuoIntegrationKey"))
        Assert.Equal("https://idp.example.test/ha/sso", page.Value("HASAMLIDPTargetURL"))
        Assert.Equal("radius-secret", page.Value("RADIUSSecret"))
        Assert.Equal("c4e7cb30d6eb9edf565906f021b80aaf", page.Value("ReportingAPIKey"))
        ' Value of a textarea is its text content, trimmed here because surrounding whitespace is
        ' not part of the check.
        Assert.Equal("<p>Hi</p>", page.Value("RadEditor1").Trim())
        Assert.Equal("10.1.1.1" & vbLf & "10.2.0.0/16", page.Value("AllowedIPRanges").Trim())
        ' The tracking code sits as the text of the editor element rather than in a form field, so
        ' it is read from the document.
        Assert.Equal("<script>/* usage tracking */</script>", page.Document.GetElementById("editor").TextContent)
        Assert.Equal("en-US", page.Value("LocaleComboBox"))
        ' Only the size of the locale list is checked, to show that it is filled.
        Assert.True(Options(page, "LocaleComboBox").Length > 20)
        Assert.Equal({"0", "1", "2", "3"}, Options(page, "DefaultPasswordGenerator"))
        ' The base colour appears in three places: a rule in the head, an inline style on the logo
        ' div, and the lower-case preview field.
        Assert.Contains("div.title { background-color: #1F4E79; }", page.Document.Head.InnerHtml)
        Assert.Contains("background-color:#1F4E79", page.Document.GetElementById("LogoBaseColorDiv").GetAttribute("style"))
        Assert.Equal("#1f4e79", page.Value("BasePalettePreview"))
        Assert.Equal("#f2f2f2", page.Value("BackgroundPalettePreview"))
    End Sub

    ' J2 and the session check: a user without the role is refused; an account that is not a user has no session.
    <Theory>
    <InlineData("viewer", "/error/nonsecurityadmin.aspx")>
    <InlineData("nobody", "/error/sessionexpired.aspx?URL=")>
    Sub J2_RefusedWithoutRoleOrUser(account As String, location As String)
        Dim page = New PageClient(account).Open()
        ' PageClient does not follow redirects, so a refused request is seen as its Location
        ' header, and the body must have no save button.
        Assert.StartsWith(location, page.Location)
        Assert.Null(page.Document.GetElementById("SaveButton"))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Sub J3_FormsAuthenticationRelabelsChoices(forms As Boolean)
        ' A Boolean joined to a string becomes "True" or "False", the form the flag column is
        ' checked against.
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""FormsBasedAuthentication"" = '" & forms & "'")
        Dim page = New PageClient().Open()
        ' The null-conditional returns Nothing when the option is not rendered, so the IsNot
        ' Nothing checks below test whether a choice exists at all.
        Dim text = Function(id As String, value As String) page.Document.QuerySelector("#" & id & " option[value='" & value & "']")?.TextContent
        Assert.Equal(If(forms, "Only Forms Based Authentication", "Passthrough AD Authentication"), text("AuthenticationOption", "0"))
        Assert.Equal(If(forms, "Forms and RADIUS Authentication", "RADIUS Authentication"), text("DeniedIPAuthOption", "21"))
        Assert.Equal(If(forms, "Forms and SecurID Authentication", "AD and SecurID Authentication"), text("MobileAuthenticationOption", "18"))
        Assert.Equal(Not forms, text("AuthenticationOption", "1") IsNot Nothing)    ' Manual AD
        Assert.Equal(Not forms, text("DeniedIPAuthOption", "8") IsNot Nothing)      ' Separate Password
        Assert.Equal(Not forms, text("MobileAuthenticationOption", "1") IsNot Nothing)    ' Active Directory Authentication
        Assert.Equal(forms, page.Document.QuerySelectorAll("#MobileAuthenticationOption option").Any(Function(o) o.TextContent = "Forms Account Authentication"))
        ' Under forms authentication the tab strip drops the Active Directory tab.
        Assert.Equal(Not forms, page.Document.GetElementById("RadTabStrip1").TextContent.Contains("Active Directory Options"))
    End Sub

    <Fact> Sub J4_AnonymousADEnablesOnlyManualChoices()
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""ADAnonymousEnabled"" = 'True', ""DeniedIPAuthOption"" = '1'")
        Dim page = New PageClient().Open()
        For Each value In {"0", "5", "14", "21", "8"}
            ' Disabled throws if an option is not rendered, so every listed value must exist in
            ' its list; the second argument names the value that failed.
            Assert.True(Disabled(page, "#AuthenticationOption option[value='" & value & "']"), value)
        Next
        For Each value In {"5", "14", "21", "8"}
            Assert.True(Disabled(page, "#DeniedIPAuthOption option[value='" & value & "']"), value)
        Next
        For Each value In {"1", "13", "17"}
            Assert.False(Disabled(page, "#AuthenticationOption option[value='" & value & "']"), value)
            Assert.False(Disabled(page, "#DeniedIPAuthOption option[value='" & value & "']"), value)
        Next
        Assert.Equal("1", page.Value("AuthenticationOption"))    ' stored 0 shown as 1
    End Sub

    <Fact> Sub J5_PassiveNodeCannotSave()
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""PassiveNode"" = 'True'")
        Dim page = New PageClient().Open()
        For Each id In {"RestoreLogoButton", "AsyncUpload1", "AsyncUpload2"}
            Assert.True(Disabled(page, "#" & id), id)
        Next
        For Each link In {page.Document.GetElementById("SaveButton"), page.Document.GetElementById("SaveCloseButton")}
            ' A disabled save link must carry neither href nor onclick, since either would still
            ' post the form.
            Assert.False(link.HasAttribute("href") OrElse link.HasAttribute("onclick"), link.Id)    ' a disabled link posts nothing
            Assert.Contains("stLink2_Disabled", link.ClassName)
        Next
        ' The third upload control stays enabled, so the passive-node lock covers only the two
        ' branding uploads and the restore button.
        Assert.False(Disabled(page, "#AsyncUpload3"))
    End Sub

    ' J6: every posted setting lands in its own column (the rest stay as they were; neighbouring arguments of
    ' UpdateSystemSettings hold different values), and a new session shows them.
    <Theory>
    <InlineData("SaveButton", "False")>
    <InlineData("SaveCloseButton", "True")>
    Sub J6_SaveStoresEverySetting(button As String, closes As String)
        ' Deserializing into string values succeeds only while every column of row_to_json comes
        ' out as a JSON string or null; a number or boolean there would throw JsonException.
        Dim before = JsonSerializer.Deserialize(Of Dictionary(Of String, String))(PageClient.Row())
        ' Several values are chosen to be normalised on save: a blank port, a pin length of 07, IP
        ' ranges with an empty line and a trailing line break, and the hide-passwords mode C. The
        ' list below expects 25, 7, comma-joined ranges and an empty timed-hide value for them.
        Dim form = Fields("LocaleComboBox", "en-GB", "InactivityTimeout", "41", "NewPasswordListPermissions", "A", "EmailServer", "mail.example.test",
            "PortNumber", "", "MB_SMTPAddress", "sender@example.test", "UseMailboxtoSend", "True", "UserName", "mbuser", "Password", "mbpass",
            "DomainName", "CORP", "ScramblePadMinPinLength", "07", "AD_HourRadComboBox", "13", "AD_MinuteRadComboBox", "45",
            "UAPComboBox", "Mandatory", "RadEditor1", "<p>New policy</p>", "HidePasswordsRadioButton", "C",
            "VeryPoorComplexity", "11", "WeakComplexity", "12", "AverageComplexity", "13", "StrongComplexity", "14", "ExcellentComplexity", "15",
            "ShowRecentActivityGridTo$4", "True", "HideFieldsRequestAccess$1", "True", "EnableCompareScreen$1", "5",
            "AllowedIPRanges", "10.1.1.1" & vbCrLf & vbCrLf & "10.2.0.0/16" & vbLf, "APIAllowedIPRanges", "172.16.0.1" & vbLf & "172.16.0.2",
            "EmergencyAllowedIPRanges", "192.0.2.0/24", "SiteURL", "https://vault.example.test:9119", "NestedPasswordLists", "True",
            "DuoAPIHostName", "api-new.duosecurity.com", "RADIUSServerIP", "10.9.9.9", "SAMLIDPTargetURL", "https://idp.example.test/new",
            "HASAMLCertType", "SHA1", "DefaultPasswordGenerator", "2", "TrackingCodePosition", "3", "HiddenUsageTrackingCode", "<script>track()</script>",
            "RestrictUserSearchToCommonGroups", "True", "AuthenticationOption", "1", "SyncLinkedPasswordDeleteStatus", "True",
            "ProxyPassword", "proxypw", "CopyMoveViewAllLists", "True", "MobileAccessPermissionsDefault", "False", "MobileBrutForceAttempts", "9",
            "DialogTitle", "Dialog J6", "MobileAuthenticationOption", "2", "AuthAnvilSiteID", "site-7", "AuthAnvilUsernameReadOnly", "True",
            "OverrideNewPrivatePasswordListSettings", "True", "ShowBuilNoToAllUsers", "True", "SafeNetUsernameAutoPop", "True",
            "AllowImageChangeLinkingTemplate", "False", "HBOpenPortTimeout", "1500", "HideEmailsInPermalinks", "True", "RADIUSReceiveTimeout", "7",
            "WinAPIAllowed", "False")
        Dim opened = New PageClient().Open()
        ' The report size is posted as the value of the option labelled 3.5 MB rather than a fixed
        ' number, and is expected to be stored as 3584.
        form("MaxReportSize") = opened.Document.QuerySelectorAll("#MaxReportSize option").First(Function(o) o.TextContent = "3.5 MB").GetAttribute("value")
        ' Leaving ShowRecentActivityGridTo$0 out of the post makes that box arrive unticked, while
        ' $4 is sent ticked; the five boxes are expected back as the colon list
        ' False:True:True:True:True in index order.
        Dim page = opened.Post(target:=button, changes:=form, unchecked:={"ShowRecentActivityGridTo$0"})
        ' The argument of SystemSettingsSaved tells the page whether to close: False after Save,
        ' True after Save and Close.
        Assert.Contains("SystemSettingsSaved('" & closes & "');", page.Html)

        ' Fields named as their column are stored as posted; these are stored under another name or in another form.
        Dim expected As New Dictionary(Of String, String)(before)
        ' Only keys that are already columns of the row go into expected, so form fields such as
        ' EmailServer are skipped. The second list comes after the form, so it overrides
        ' same-named posted values: ScramblePadMinPinLength posted as 07 is expected as 7.
        ' EnableCompareScreen 16 is the sum of the three boxes worth 1, 5 and 10.
        For Each change In form.Concat(Fields("CultureInfo", "en-GB", "SystemWideAuthenticationOption", "1", "MailServer", "mail.example.test", "MailServerPort", "25",
            "MB_SendViaMB", "True", "MB_UserName", "mbuser", "MB_Password", "mbpass", "MB_DomainName", "CORP", "ScramblePadMinPinLength", "7",
            "ADSyncSchedule", "13:45", "PolicyAlertOption", "Mandatory", "UserAcceptancePolicy", "<p>New policy</p>", "AutoHidePasswords", "",
            "AutoHidePasswordsComplexity", "11:12:13:14:15", "ShowRecentActivityGridTo", "False:True:True:True:True",
            "HideFieldsRequestAccess", "True:True:False", "EnableCompareScreen", "16", "AllowedIPRanges", "10.1.1.1,10.2.0.0/16",
            "APIAllowedIPRanges", "172.16.0.1,172.16.0.2", "UsageTrackingCode", "<script>track()</script>", "MaxReportSize", "3584"))
            If expected.ContainsKey(change.Key) Then expected(change.Key) = change.Value
        Next
        Dim after = JsonSerializer.Deserialize(Of Dictionary(Of String, String))(PageClient.Row())
        ' Each mismatch is collected as column=actual, so one failure lists every wrong column; a
        ' column missing from the new row throws KeyNotFoundException instead.
        Assert.Empty(expected.Where(Function(c) after(c.Key) <> c.Value).Select(Function(c) c.Key & "=" & after(c.Key)).ToList())
        ' The save also leaves no user with LoadOnDemand set, and it adds the host of the posted
        ' SiteURL, without scheme or port, as exactly one system-wide ignored URL.
        Assert.Equal("0", PageClient.Scalar("SELECT count(*) FROM ""Users"" WHERE ""LoadOnDemand"""))
        Assert.Equal("1", PageClient.Scalar("SELECT count(*) FROM ""BrowserExtensionIgnoredURLs"" WHERE ""URL"" = 'vault.example.test' AND ""SystemWide"""))

        ' A new PageClient has a new session, so these values come from the database and not from
        ' the previous response.
        Dim again = New PageClient().Open()
        Assert.Equal("41", again.Value("InactivityTimeout"))
        Assert.Equal("en-GB", again.Value("LocaleComboBox"))
        Assert.Equal("13", again.Value("AD_HourRadComboBox"))
        Assert.Equal("C", again.Value("HidePasswordsRadioButton"))
        Assert.Equal("15", again.Value("ExcellentComplexity"))
        ' The stored comma list is shown one range per line.
        Assert.Equal("10.1.1.1" & vbLf & "10.2.0.0/16", again.Value("AllowedIPRanges"))
        Assert.Equal("5", again.Value("EnableCompareScreen$1"))
        ' Value returns Nothing for a box that is not ticked, because unchecked boxes are not part
        ' of FormFields.
        Assert.Null(again.Value("ShowRecentActivityGridTo$0"))
        Assert.Equal("mbuser", again.Value("UserName"))
        Assert.Equal("<script>track()</script>", again.Document.GetElementById("editor").TextContent)
    End Sub

    <Fact> Sub J7_TestEmailDeliveredToAccount()
        ' A new sender address for each run lets the search in the shared mail log find this
        ' message instead of one from an earlier run.
        Dim sender = "j7-" & Guid.NewGuid().ToString("N") & "@example.test"
        ' The mail server is set to port 2525 on this machine, and the mail sent there is read
        ' back from smtp.log.
        Dim page = New PageClient().Open().Post(target:="TestButton", changes:=Fields("EmailServer", "127.0.0.1", "PortNumber", "2525", "MB_SMTPAddress", sender))
        Assert.Contains("TestEmailSettings('Finished');", page.Html)
        Dim log = IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "../../../../build/run/smtp.log"))
        Assert.Contains("From: " & sender, log)
        ' The log is cut at this sender's From line, so the To and Subject checks apply to this
        ' message and anything logged after it.
        Dim message = log.Substring(log.IndexOf("From: " & sender))
        Assert.Contains("To: admin@example.test", message)
        Assert.Contains("Subject: Test Email from", message)
    End Sub

    <Theory>
    <InlineData("GenerateNewKeyButton", "APIKey")>
    <InlineData("GenerateNewHostsKeyButton", "HostsAPIKey")>
    <InlineData("GenerateNewPGKeyButton", "PasswordGeneratorAPIKey")>
    <InlineData("GenerateNewReportingAPIKeyButton", "ReportingAPIKey")>
    Sub J8_GenerateApiKey(button As String, field As String)
        Dim page = New PageClient().Open()
        Dim old = page.Value(field)
        ' Post reloads the same instance and returns it, so page already holds the response with
        ' the new key.
        page.Post(target:=button)
        ' A new key must be exactly 32 lower-case hexadecimal characters and must differ from the
        ' one shown before.
        Assert.Matches("^[0-9a-f]{32}$", page.Value(field))
        Assert.NotEqual(old, page.Value(field))
    End Sub

    <Fact> Sub J9_UploadAndRestoreLogo()
        Dim image As Byte() = {137, 80, 78, 71, 9, 9}
        ' The upload part carries a full Windows path as its file name, but the stored name comes
        ' from HiddenTitleLogoFileName, and TitleLogoChanged makes the save act on the logo.
        Dim page = New PageClient().Open().Post(target:="SaveButton", changes:=Fields("HiddenTitleLogoFileName", "j9-title.png", "TitleLogoChanged", "True"),
                                               upload:=Tuple.Create("AsyncUpload1", "C:\pictures\j9-title.png", image))
        Assert.Equal("j9-title.png", PageClient.Stored("CustomLogoFileName"))
        ' The six uploaded bytes are read back hex-encoded from the title logo row.
        Assert.Equal("89504e470909", PageClient.Scalar("SELECT encode(""Image"", 'hex') FROM ""Logos"" WHERE ""LogoType"" = 'TitleLogo'"))
        Assert.Equal("/images/logos/j9-title.png", page.Document.GetElementById("PasswordstateLogo").GetAttribute("src"))
        ' The save clears TitleLogoChanged in the response, so a later save from this page does
        ' not upload the logo again.
        Assert.Equal("False", page.Value("TitleLogoChanged"))
        Assert.Equal("/images/logos/j9-title.png", New PageClient().Open().Document.GetElementById("PasswordstateLogo").GetAttribute("src"))

        ' An empty name with the flag set restores the default logo. Convert.ToString turns a NULL
        ' or a missing row into "", so the Image check passes in all three cases.
        page.Post(target:="SaveButton", changes:=Fields("HiddenTitleLogoFileName", "", "TitleLogoChanged", "True"))
        Assert.Equal("", PageClient.Stored("CustomLogoFileName"))
        Assert.Equal("", PageClient.Scalar("SELECT ""Image"" FROM ""Logos"" WHERE ""LogoType"" = 'TitleLogo'"))
        Assert.Equal("/images/logos/passwordstate_logo.png", page.Document.GetElementById("PasswordstateLogo").GetAttribute("src"))
    End Sub

    <Fact> Sub J10_PaletteAndColoursSaved()
        ' Choosing a palette is a postback with the list as event target, and the preview records
        ' the preset in data-preset; the second choice must leave the first in place.
        Dim page = New PageClient().Open().Post(target:="BaseColorPalette", changes:=Fields("BaseColorPalette", "Civic"))
        Assert.Equal("Civic", page.Document.GetElementById("BasePalettePreview").GetAttribute("data-preset"))
        page.Post(target:="BackgroundColorPalette", changes:=Fields("BackgroundColorPalette", "Trek"))
        Assert.Equal("Trek", page.Document.GetElementById("BackgroundPalettePreview").GetAttribute("data-preset"))
        Assert.Equal("Civic", page.Document.GetElementById("BasePalettePreview").GetAttribute("data-preset"))
        ' Colours typed into the previews are stored upper-case, so #abcdef comes back as #ABCDEF.
        page.Post(target:="SaveButton", changes:=Fields("BasePalettePreview", "#abcdef", "BackgroundPalettePreview", "#123456"))
        Assert.Equal("#ABCDEF", PageClient.Stored("BaseColor"))
        Assert.Equal("#123456", PageClient.Stored("BackgroundColor"))
    End Sub

    <Fact> Sub J11_SyncIntervalLocksSchedule()
        ' Although hour 13 is posted, a nonzero interval disables both time lists and resets them
        ' to 00.
        Dim page = New PageClient().Open().Post(target:="ADSyncInterval", changes:=Fields("ADSyncInterval", "60", "AD_HourRadComboBox", "13"))
        Assert.True(Disabled(page, "#AD_HourRadComboBox") AndAlso Disabled(page, "#AD_MinuteRadComboBox"))
        ' The selected option is read directly because Value goes through FormFields, which skips
        ' disabled selects, so it would return Nothing here.
        Assert.Equal("00", page.Document.QuerySelector("#AD_HourRadComboBox option[selected]").GetAttribute("value"))
        Assert.Equal("00", page.Document.QuerySelector("#AD_MinuteRadComboBox option[selected]").GetAttribute("value"))
        page.Post(target:="ADSyncInterval", changes:=Fields("ADSyncInterval", "0"))
        Assert.False(Disabled(page, "#AD_HourRadComboBox") OrElse Disabled(page, "#AD_MinuteRadComboBox"))
    End Sub

    <Theory>
    <InlineData("ToggleDuoSecretKeyButton", "DuoSecretKey")>
    <InlineData("VisibilityButton", "ProxyPassword")>
    Sub J12_ShowAndHideSecret(button As String, field As String)
        Dim page = New PageClient().Open()
        Dim type = Function() page.Document.GetElementById(field).GetAttribute("type")
        Assert.Equal("password", type())
        ' An image button posts name.x and name.y instead of its name alone. The first post turns
        ' the field into plain text, and the second post, with no field change, resends what the
        ' page rendered and turns it back to a password field.
        page.Post(changes:=Fields(field, "secret-j12", button & ".x", "3", button & ".y", "4"))
        Assert.Equal("text", type())
        Assert.Equal("secret-j12", page.Value(field))
        page.Post(changes:=Fields(button & ".x", "3", button & ".y", "4"))
        Assert.Equal("password", type())
        Assert.Equal("secret-j12", page.Value(field))
    End Sub

    <Fact> Sub J13_HiddenFolderPermissionsLockPropagation()
        ' The event target names the radio item that was clicked, and the list's new value is
        ' posted with it.
        Dim page = New PageClient().Open().Post(target:="ShowManageFolderPermissions$1", changes:=Fields("ShowManageFolderPermissions", "False"))
        Assert.True(Disabled(page, "#AllowPermissionProp input[value='True']"))
        ' With folder permissions hidden, propagation is forced to False and its True choice is
        ' disabled.
        Assert.True(page.Document.QuerySelector("#AllowPermissionProp input[value='False']").HasAttribute("checked"))
        page.Post(target:="ShowManageFolderPermissions$0", changes:=Fields("ShowManageFolderPermissions", "True"))
        Assert.False(Disabled(page, "#AllowPermissionProp input[value='True']"))
    End Sub

    <Fact> Sub J14_PreventPersonalGeneratorRebuildsList()
        ' Preventing personal generators removes option 0 from the default generator list, and
        ' allowing them puts it back first.
        Dim page = New PageClient().Open().Post(target:="PreventPersonalGenerator$0", changes:=Fields("PreventPersonalGenerator", "True"))
        Assert.Equal({"1", "2", "3"}, Options(page, "DefaultPasswordGenerator"))
        page.Post(target:="PreventPersonalGenerator$1", changes:=Fields("PreventPersonalGenerator", "False"))
        Assert.Equal({"0", "1", "2", "3"}, Options(page, "DefaultPasswordGenerator"))
    End Sub

End Class
