' Runs the settings page's client script in a headless Chromium driven through Selenium. The tests
' check that tabs and radio choices show, hide or disable their fields, that validators stop a
' save, that the test-email button shows its progress, and that a save stores typed tracking code
' and an uploaded logo. Each test gets a fresh browser from Browser, which reloads the database
' first and then opens the page. Alerts are read through AcceptAlert, which polls for up to 30
' seconds, so a test that expects an alert that never comes waits that long before it fails.
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.Support.UI

''' <summary>J15 (and J9's upload): the page's client script in headless Chromium.</summary>
Public Class BrowserTests
    ''' <summary>The page in a new headless Chromium, from the seeded settings.</summary>
    Private Shared Function Browser() As ChromeDriver
        PageClient.ResetDatabase()
        Dim options As New ChromeOptions With {.BinaryLocation = "/usr/bin/chromium"}
        ' Each browser gets a new temporary profile folder, so cookies and storage from one test
        ' cannot reach the next, and the fixed window size gives every run the same layout for
        ' clicks.
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run",
            "--disable-background-networking", "--disable-component-update", "--disable-sync",
            "--window-size=1400,1000", "--user-data-dir=" & IO.Directory.CreateTempSubdirectory().FullName)
        Dim driver As New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
        driver.Navigate().GoToUrl(PageClient.PageUrl)
        Return driver
    End Function

    Private Shared Sub Tab(d As IWebDriver, text As String)
        ' The link text must match the tab's visible label exactly; a renamed tab makes
        ' FindElement throw NoSuchElementException.
        d.FindElement(By.LinkText(text)).Click()
    End Sub

    ''' <summary>Waits for the next alert, accepts it and returns its text.</summary>
    Private Shared Function AcceptAlert(d As IWebDriver) As String
        Dim wait As New WebDriverWait(d, TimeSpan.FromSeconds(30))
        ' Until retries while SwitchTo().Alert() throws NoAlertPresentException; without this line
        ' the first poll made before the alert opens would end the wait with that exception.
        wait.IgnoreExceptionTypes(GetType(NoAlertPresentException))
        Dim alert = wait.Until(Function(x) x.SwitchTo().Alert())
        Dim text = alert.Text
        ' The alert is accepted before returning, because the driver refuses other commands while
        ' an alert is open.
        alert.Accept()
        Return text
    End Function

    <Fact>
    Public Sub TabsAndChoicesShowTheirFields()
        Using d = Browser()
            ' Displayed is false for an element hidden by its style, so the tests can check a
            ' panel that is still in the page.
            Dim shown = Function(id As String) d.FindElement(By.Id(id)).Displayed
            Tab(d, "Password Options")
            Assert.True(shown("PasswordOptionsPage"))
            Assert.False(shown("ActiveDirectoryOptionsPage"))
            d.FindElement(By.Id("HidePasswordsRadioButton_1")).Click()
            ' Radio index 1 shows only the complexity panel and index 2 shows only the length
            ' panel; the arrays list SetTime, Complexity and Length in that order.
            Assert.Equal({False, True, False}, {shown("HP_SetTime"), shown("HP_Complexity"), shown("HP_Length")})
            d.FindElement(By.Id("HidePasswordsRadioButton_2")).Click()
            Assert.Equal({False, False, True}, {shown("HP_SetTime"), shown("HP_Complexity"), shown("HP_Length")})

            Tab(d, "Email Alerts & Options")
            Assert.False(shown("MailboxSettings"))
            d.FindElement(By.Id("UseMailboxtoSend_0")).Click()
            Assert.True(shown("MailboxSettings"))

            Tab(d, "Mobile Access Options")
            d.FindElement(By.Id("MobileAccessEnabled_1")).Click()
            ' Once mobile access is off (index 1), its default-permission choice is forced to
            ' index 1 and disabled; the same element reference is checked again after access is
            ' turned back on.
            Dim no = d.FindElement(By.Id("MobileAccessPermissionsDefault_1"))
            Assert.True(no.Selected)
            Assert.False(no.Enabled)
            d.FindElement(By.Id("MobileAccessEnabled_0")).Click()
            Assert.True(no.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData("Miscellaneous", "InactivityTimeout", "", "-Inactivity Time Out is a required field")>
    <InlineData("Authentication Options", "TOTPDefaultTimeStep", "0", "-Please enter a positive integer value for the TOTP Time Step setting")>
    Public Sub ValidatorsStopASaveWithABadField(tabText As String, field As String, value As String, alert As String)
        Using d = Browser()
            Tab(d, tabText)
            d.FindElement(By.Id(field)).Clear()
            d.FindElement(By.Id(field)).SendKeys(value)
            ' A flag on window survives only while no postback reloads the page, so finding it
            ' still true after the alert shows that the validator cancelled the submit.
            d.ExecuteScript("window.notPosted = true")
            d.FindElement(By.Id("SaveButton")).Click()
            Assert.Equal(alert, AcceptAlert(d).Trim())
            Assert.Equal(True, d.ExecuteScript("return window.notPosted"))
        End Using
    End Sub

    <Fact>
    Public Sub TestEmailShowsItsProgress()
        Using d = Browser()
            Tab(d, "Email Alerts & Options")
            ' __doPostBack is kept as window.post and replaced with a no-op, so the click runs the
            ' button's client script without posting; the real postback is then sent by hand to
            ' get the server's alert.
            d.ExecuteScript("window.post = __doPostBack; __doPostBack = function () {}")
            d.FindElement(By.Id("TestButton")).Click()
            Assert.Equal("Sending Test Email...", d.FindElement(By.Id("TestButton")).Text)
            d.ExecuteScript("post('TestButton', '')")
            Assert.Contains("has been sent", AcceptAlert(d))
        End Using
    End Sub

    <Fact>
    Public Sub SaveStoresTheTypedTrackingCodeAndTheChosenLogo()
        ' A four-byte file in a new temp folder is what the upload control is given.
        Dim logo = IO.Path.Combine(IO.Directory.CreateTempSubdirectory().FullName, "browser-logo.png")
        IO.File.WriteAllBytes(logo, {137, 80, 78, 71})
        ' The stored copy lands four folders above the test output, under the build's web root; it
        ' is deleted first so the final File.Exists check passes only if this save wrote it.
        Dim saved = IO.Path.Combine(AppContext.BaseDirectory, "../../../../build/www/images/logos/browser-logo.png")
        IO.File.Delete(saved)
        Using d = Browser()
            Tab(d, "Branding")
            ' Sending a path to a file input chooses that file for upload without opening a
            ' dialog.
            d.FindElement(By.Id("AsyncUpload1")).SendKeys(logo)
            Tab(d, "Usage Tracking")
            ' The editor is typed into through its textarea: Control+A selects the seeded text,
            ' Keys.Null releases Control, and the typed code then replaces the selection.
            d.FindElement(By.CssSelector("#editor textarea")).SendKeys(Keys.Control & "a" & Keys.Null & "Write-Host tracked")
            d.FindElement(By.Id("SaveButton")).Click()
            Assert.Contains("saved", AcceptAlert(d))
        End Using
        ' The stored values are read after the Using block has closed the browser, once the save
        ' alert has confirmed that the postback finished.
        Assert.Equal("Write-Host tracked", PageClient.Stored("UsageTrackingCode"))
        Assert.Equal("browser-logo.png", PageClient.Stored("CustomLogoFileName"))
        Assert.True(IO.File.Exists(saved))
    End Sub
End Class
