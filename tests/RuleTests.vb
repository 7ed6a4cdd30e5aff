''' <summary>The rules, branches and error paths the jobs rest on (issue 6).</summary>
Public Class RuleTests

    Sub New()
        PageClient.ResetDatabase()
    End Sub

    Private Shared Function Fields(ParamArray pairs As String()) As Dictionary(Of String, String)
        ' This delegates to JobTests.Fields, so both test classes build their posted fields in the
        ' same way.
        Return JobTests.Fields(pairs)
    End Function

    Private Shared Function Checked(page As PageClient, name As String) As Boolean
        ' A box that is disabled but ticked also reads as unchecked, because FormFields leaves out
        ' disabled elements as well as unchecked ones.
        Return page.Value(name) IsNot Nothing
    End Function

    ' AuthenticationSettingsOkay: a sign-in choice without its server setting alerts and stores nothing.
    <Theory>
    <InlineData("AuthenticationOption", "12", "AuthAnvilURL", "AuthAnvil Server Settings")>
    <InlineData("DeniedIPAuthOption", "11", "AuthAnvilURL", "AuthAnvil Server Settings")>
    <InlineData("AuthenticationOption", "13", "DuoAPIHostName", "DUO API Settings")>
    <InlineData("DeniedIPAuthOption", "14", "DuoAPIHostName", "DUO API Settings")>
    <InlineData("DeniedIPAuthOption", "21", "RADIUSServerIP", "RADIUS Settings")>
    Sub SignInChoiceWithoutItsServerAlerts(list As String, choice As String, server As String, alert As String)
        ' The whole row is compared as JSON, so nothing may change, not even the InactivityTimeout
        ' of 41 posted with the bad choice.
        Dim before = PageClient.Row()
        ' The matching server field is posted blank next to the sign-in choice, and the timeout is
        ' changed so that any partial save would show in the row.
        Dim page = New PageClient().Open().Post(target:="SaveButton", changes:=Fields(list, choice, server, "", "InactivityTimeout", "41"))
        Assert.Contains("alert('Please ensure your " & alert, page.Html)
        Assert.DoesNotContain("SystemSettingsSaved('", page.Html)
        Assert.Equal(before, PageClient.Row())
    End Sub

    ' ValidateScrambleDetails: a non-number alerts and stores nothing; a blank length is stored as 4.
    <Theory>
    <InlineData("6x", "6", True)>
    <InlineData("", "4", False)>
    Sub ScramblePadPinLength(posted As String, stored As String, alerts As Boolean)
        ' The length starts at 6 so that a blank post, stored as 4, is a visible change; with 6x
        ' the save is refused and the 6 stays.
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""ScramblePadMinPinLength"" = '6'")
        Dim page = New PageClient().Open().Post(target:="SaveButton", changes:=Fields("ScramblePadMinPinLength", posted, "InactivityTimeout", "41"))
        Assert.Equal(alerts, page.Html.Contains("Please enter a valid number for the ScramblePad Pin Length."))
        Assert.Equal(stored, PageClient.Stored("ScramblePadMinPinLength"))
        ' 20 is the seeded timeout, so it stays only when the alert stopped the whole save, and
        ' the 41 posted with it shows that a good save went through.
        Assert.Equal(If(alerts, "20", "41"), PageClient.Stored("InactivityTimeout"))
    End Sub

    <Fact> Sub PolicyOver5000CharactersIsRefused()
        Dim before = PageClient.Row()
        ' 5001 characters is one over the limit; the response is a redirect to the field-length
        ' error page, and the row stays as it was.
        Dim page = New PageClient().Open().Post(target:="SaveButton", changes:=Fields("RadEditor1", New String("a"c, 5001), "InactivityTimeout", "41"))
        Assert.StartsWith("/error/fieldlengtherror.aspx", page.Location)
        Assert.Equal(before, PageClient.Row())
    End Sub

    ' IsInsideFolder: web.config exists two folders up, but a logo name climbing out of its folder stores nothing.
    <Fact> Sub LogoNameOutsideItsFolderStoresNoLogo()
        ' Call is needed because a Visual Basic statement cannot begin with New; the response
        ' itself is not used.
        Call New PageClient().Open().Post(target:="SaveButton", changes:=Fields("HiddenTitleLogoFileName", "../../web.config", "TitleLogoChanged", "True"))
        Assert.Equal("", PageClient.Stored("CustomLogoFileName"))
        ' Convert.ToString gives "" for a NULL image and for a missing row alike.
        Assert.Equal("", PageClient.Scalar("SELECT ""Image"" FROM ""Logos"" WHERE ""LogoType"" = 'TitleLogo'"))
    End Sub

    ' The test email alerts for an account with no address, and when the mail server cannot be reached.
    <Theory>
    <InlineData("nomail", "2525", "does not have an email address")>
    <InlineData("admin", "1", "to your email address of \u0027admin@example.test\u0027")>
    Sub TestEmailAlerts(account As String, port As String, alert As String)
        ' The nomail account has no address to send to, and port 1 on the mail server cannot be
        ' reached; either way the Finished script must not appear.
        Dim page = New PageClient(account).Open().Post(target:="TestButton", changes:=Fields("PortNumber", port))
        Assert.Contains(alert, page.Html)
        Assert.DoesNotContain("TestEmailSettings('Finished')", page.Html)
    End Sub

    ' PopulateFields: the first stored hide-passwords mode shows its panel and values.
    <Theory>
    <InlineData("T", "HP_SetTime", "45", "", "")>
    <InlineData("C", "HP_Complexity", "", "1:2:3:4:5", "")>
    <InlineData("L", "HP_Length", "", "", "8:30:12:60:16:90")>
    Sub HidePasswordModeShown(mode As String, panel As String, time As String, complexity As String, length As String)
        ' One of the three columns is filled and the others are emptied, so the case row decides
        ' which mode and panel must be shown.
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""AutoHidePasswords"" = '" & time & "', ""AutoHidePasswordsComplexity"" = '" & complexity & "', ""AutoHidePasswordsLength"" = '" & length & "'")
        Dim page = New PageClient().Open()
        Assert.Equal(mode, page.Value("HidePasswordsRadioButton"))
        For Each p In {"HP_SetTime", "HP_Complexity", "HP_Length"}
            ' Only the chosen panel may carry display:block; a panel without a style attribute
            ' would make GetAttribute return Nothing and throw here.
            Assert.Equal(p = panel, page.Document.GetElementById(p).GetAttribute("style").ToLower().Contains("display:block"))
        Next
        Assert.Equal(time, page.Value("AutoHidePasswords"))
        ' The five values are joined and their colons trimmed, so five empty fields give "" rather
        ' than "::::", and mode C gives 1:2:3:4:5.
        Assert.Equal(complexity, String.Join(":", {"VeryPoorComplexity", "WeakComplexity", "AverageComplexity", "StrongComplexity", "ExcellentComplexity"}.Select(AddressOf page.Value)).Trim(":"c))
        ' Length fields and hide-in fields alternate, so 8:30:12:60:16:90 is three pairs of a
        ' length and its time.
        Assert.Equal(length, String.Join(":", {"LengthValue1", "HideIn1", "LengthValue2", "HideIn2", "LengthValue3", "HideIn3"}.Select(AddressOf page.Value)).Trim(":"c))
    End Sub

    ' PopulateFields: the compare-screen sum ticks the boxes worth 1, 5 and 10.
    <Theory>
    <InlineData("1", True, False, False)>
    <InlineData("5", False, True, False)>
    <InlineData("10", False, False, True)>
    <InlineData("6", True, True, False)>
    <InlineData("11", True, False, True)>
    <InlineData("15", False, True, True)>
    <InlineData("16", True, True, True)>
    Sub CompareScreenSumTicksItsBoxes(sum As String, one As Boolean, five As Boolean, ten As Boolean)
        ' The sum is split into boxes worth 1, 5 and 10: 6 is 1+5, 11 is 1+10, 15 is 5+10 and 16
        ' ticks all three.
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""EnableCompareScreen"" = '" & sum & "'")
        Dim page = New PageClient().Open()
        Assert.Equal({one, five, ten}, {Checked(page, "EnableCompareScreen$0"), Checked(page, "EnableCompareScreen$1"), Checked(page, "EnableCompareScreen$2")})
    End Sub

    <Fact> Sub EmptyRoleListsTickEveryRole()
        ' An empty role list is read as every role, so all five activity boxes and all three
        ' request-access boxes must be ticked.
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""ShowRecentActivityGridTo"" = '', ""HideFieldsRequestAccess"" = ''")
        Dim page = New PageClient().Open()
        For i = 0 To 4
            Assert.True(Checked(page, "ShowRecentActivityGridTo$" & i), "ShowRecentActivityGridTo " & i)
        Next
        For i = 0 To 2
            Assert.True(Checked(page, "HideFieldsRequestAccess$" & i), "HideFieldsRequestAccess " & i)
        Next
    End Sub

    ' PopulateFields: interval 0 shows the stored daily time; another interval locks it at 00:00.
    <Theory>
    <InlineData("0", "13", "45", False)>
    <InlineData("60", "00", "00", True)>
    Sub ADSyncScheduleShown(interval As String, hour As String, minute As String, locked As Boolean)
        ' The same stored time of 13:45 is used in both cases, so only the interval decides
        ' whether it is shown or replaced by 00:00.
        PageClient.Execute("UPDATE ""SystemSettings"" SET ""ADSyncInterval"" = '" & interval & "', ""ADSyncSchedule"" = '13:45'")
        Dim page = New PageClient().Open()
        ' The selected options are read directly because a locked list is disabled and Value,
        ' going through FormFields, would skip it.
        Assert.Equal(hour, page.Document.QuerySelector("#AD_HourRadComboBox option[selected]").GetAttribute("value"))
        Assert.Equal(minute, page.Document.QuerySelector("#AD_MinuteRadComboBox option[selected]").GetAttribute("value"))
        Assert.Equal(locked, JobTests.Disabled(page, "#AD_HourRadComboBox") AndAlso JobTests.Disabled(page, "#AD_MinuteRadComboBox"))
    End Sub

End Class
