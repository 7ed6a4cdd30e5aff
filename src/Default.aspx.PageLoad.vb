' Builds the system-settings admin page. On the first request it checks the session and applies
' styling. It then redirects away anyone without the system-settings security admin role, fills
' the password generator, locale and saved-setting fields, and reshapes the authentication choice
' lists for forms-based or anonymous-AD sites. On a passive node it locks the save and upload
' controls. On postbacks it only restores browser-side state: the mailbox panel, the password box
' value and the three logo image paths kept in hidden text fields. Session values
' (FormsBasedAuthentication, ADAnonymousEnabled, PassiveNode, BaseColor, BackgroundColor,
' PreventPersonalGenerator) decide which items are shown, renamed or disabled.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page

#Region " Page Load "

    ''' <summary>
    ''' Runs on every request; the IsPostBack split keeps the list building and relabeling to the
    ''' first load, after which the controls carry their state through postbacks and only the
    ''' fix-ups in the Else branch are reapplied.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not (Page.IsPostBack) Then

            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine + Passwordstate.Common.ReturnCSSStyling()

            ' Redirect with endResponse True ends the request at once, so a user without the role
            ' never reaches the population code below.
            If Not (Passwordstate.SecurityAdmin.QueryIfSecurityAdminRole("PS System Settings")) Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            ' True makes the generator list read PreventPersonalGenerator from the session;
            ' passing False reads the page's own PreventPersonalGenerator selection instead.
            QueryPasswordGenerators(True)
            PopulateLocaleCombobox()
            ' The lookups that follow find items by their original display texts, so each text
            ' used below must match an item in the markup exactly; FindItemByText returns Nothing
            ' for a missing text and setting a property on it then fails.
            PopulateFields()

            ' On forms-based sites the AD wording becomes "Forms and ...", every Manual AD choice
            ' and Separate Password are hidden, and the Active Directory Options tab and the
            ' mobile AD choice disappear.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Text = "Forms and Duo Push Authentication"
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                AuthenticationOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"

                ' Hiding leaves the items in the collection, so they can still be found by text
                ' later in this method.
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Separate Password").Visible = False

                MobileAuthenticationOption.Items.FindItemByText("Active Directory Authentication").Visible = False

                RadTabStrip1.FindTabByText("Active Directory Options").Visible = False


                ' The denied-IP list gets the same forms relabeling and hiding as the main list,
                ' but it has no Passthrough entry to rename here.
                DeniedIPAuthOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                DeniedIPAuthOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                DeniedIPAuthOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                DeniedIPAuthOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                DeniedIPAuthOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                DeniedIPAuthOption.Items.FindItemByText("Duo Push Authentication").Text = "Forms and Duo Push Authentication"
                DeniedIPAuthOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                DeniedIPAuthOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                DeniedIPAuthOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"


                DeniedIPAuthOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Separate Password").Visible = False


                ' The mobile list names its choices "AD and ...", so each is renamed to the
                ' matching "Forms and ..." text.
                MobileAuthenticationOption.Items.FindItemByText("AD and Mobile Pin Number").Text = "Forms and Mobile Pin Number"
                MobileAuthenticationOption.Items.FindItemByText("AD and Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                MobileAuthenticationOption.Items.FindItemByText("AD and AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and Google Authenticator").Text = "Forms and Google Authenticator"
                MobileAuthenticationOption.Items.FindItemByText("AD and Duo Push Authentication").Text = "Forms and Duo Push Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and One-Time Password").Text = "Forms and One-Time Password"
                MobileAuthenticationOption.Items.FindItemByText("AD and RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and SecurID Authentication").Text = "Forms and SecurID Authentication"
            Else
                ' Sites that are not forms-based have no forms accounts, so that mobile choice is
                ' hidden.
                MobileAuthenticationOption.Items.FindItemByText("Forms Account Authentication").Visible = False
            End If

            ' With anonymous AD access on, the passthrough item and the plain second-factor
            ' choices are disabled, the Manual AD variants are enabled, and the passthrough
            ' tooltip tells the admin why it cannot be picked.
            If Session("ADAnonymousEnabled") = True Then
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").ToolTip = "Anonymous Authentication for the site in IIS needs to be disabled in order to use this Authentication option."

                AuthenticationOption.Items.FindItemByText("Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Duo Push Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("One-Time Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                AuthenticationOption.Items.FindItemByText("Separate Password").Enabled = False

                ' The denied-IP list mirrors the same enabled and disabled pattern as the main
                ' list above.
                DeniedIPAuthOption.Items.FindItemByText("Google Authenticator").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("Duo Push Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("One-Time Password").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("RADIUS Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Duo Push Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Separate Password").Enabled = False
            End If

            ' BaseColor is an HTML colour string; ColorTranslator.FromHtml turns, for example,
            ' "#1F4E79" into a Color with R=31, G=78, B=121 for the palette preview, while the div
            ' uses the raw string as CSS.
            LogoBaseColorDiv.Style.Add("background-color", CStr(Session("BaseColor")))

            BasePalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml(CStr(Session("BaseColor")))
            BackgroundPalettePreview.SelectedColor = System.Drawing.ColorTranslator.FromHtml(CStr(Session("BackgroundColor")))

            ' On a passive node both save buttons are disabled, their client-side click script is
            ' cleared so no confirm or submit script runs, and they are styled as disabled. Logo
            ' restore and both uploads are also turned off, so nothing on this page can change
            ' settings or logo files there.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"

                SaveCloseButton.Enabled = False
                SaveCloseButton.OnClientClick = Nothing
                SaveCloseButton.CssClass = "stLink2_Disabled"

                RestoreLogoButton.Enabled = False

                AsyncUpload1.Enabled = False
                AsyncUpload2.Enabled = False
            End If
        Else
            ' The mailbox panel is shown again whenever the mailbox option is "True" after a
            ' postback.
            If (UseMailboxtoSend.SelectedValue = "True") Then
                MailboxSettings.Style.Item("Display") = "block"
                ' Writing Text into the value attribute makes the box render what was posted; a
                ' password-mode TextBox would otherwise come back empty after each postback.
                Password.Attributes.Add("value", Password.Text)
            End If

            ' Each hidden field holds an uploaded logo's file name, and empty means the default
            ' image; for example "custom.png" gives "/images/logos/custom.png". The mobile logo
            ' lives under "/mobile/images/" instead.
            If (HiddenTitleLogoFileName.Text <> "") Then
                PasswordstateLogo.Attributes.Item("src") = "/images/logos/" + HiddenTitleLogoFileName.Text
            Else
                PasswordstateLogo.Attributes.Item("src") = "/images/logos/passwordstate_logo.png"
            End If
            If (HiddenDialogLogoFileName.Text <> "") Then
                DialogLogo.Attributes.Item("src") = "/images/logos/" + HiddenDialogLogoFileName.Text
            Else
                DialogLogo.Attributes.Item("src") = "/images/logos/dialog_logo.png"
            End If
            If (HiddenMobileLogoFileName.Text <> "") Then
                MobileLogo.Attributes.Item("src") = "/mobile/images/" + HiddenMobileLogoFileName.Text
            Else
                MobileLogo.Attributes.Item("src") = "/mobile/images/mobilelogo.png"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears and rebuilds the default generator list, so repeated calls never stack duplicate
    ''' items. When personal generators are allowed, "My Personal Generator Options" with value "0"
    ''' is added first, then one item per generator row. The setting is compared with the string
    ''' "False", so only that exact value adds the personal item.
    ''' </summary>
    Public Sub QueryPasswordGenerators(ByVal UseSessionVariable As Boolean)

        Dim dt As DataTable
        Dim i As Integer = 0

        DefaultPasswordGenerator.Items.Clear()

        dt = Passwordstate.PasswordGenerator.QueryPasswordGenerators(New String() {""})

        If (UseSessionVariable = False) Then
            If (PreventPersonalGenerator.SelectedValue = "False") Then
                Dim rcbi As New RadComboBoxItem()
                rcbi.Text = "My Personal Generator Options"
                rcbi.Value = "0"
                DefaultPasswordGenerator.Items.Add(rcbi)
            End If
        Else
            If (Session("PreventPersonalGenerator") = "False") Then
                Dim rcbi As New RadComboBoxItem()
                rcbi.Text = "My Personal Generator Options"
                rcbi.Value = "0"
                DefaultPasswordGenerator.Items.Add(rcbi)
            End If
        End If

        ' With no generator rows, the page path and this method's name are stored in the
        ' FunctionCall session value for the error page before redirecting.
        If (dt.Rows.Count = 0) Then
            HttpContext.Current.Session("FunctionCall") = ("Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name)
            ' endResponse False does not stop execution: this method disposes the table and
            ' returns, Page_Load keeps running, and the redirect is sent when the response
            ' completes.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As DataRow In dt.Rows
                ' Item text is the generator name and value its ID as a string; CStr throws on a
                ' DBNull description, so every row needs a description for the tooltip.
                Dim rcbi As New RadComboBoxItem(dr("GeneratorName").ToString(), CStr(dr("PasswordGeneratorID")))
                rcbi.ToolTip = CStr(dr("GeneratorDescription"))
                DefaultPasswordGenerator.Items.Add(rcbi)

                i += 1
                i += 1
            Next
        End If

        ' The table is disposed only after every row has been copied into combo box items.
        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Fills the locale list with one item per culture returned for the specific and installed
    ''' Win32 culture types. Each item's text joins the display name and short date pattern, and its
    ''' value is the culture name; for example en-US shows "English (United States) - M/d/yyyy" with
    ''' value "en-US".
    ''' </summary>
    Public Sub PopulateLocaleCombobox()

        Dim i As Integer = 0
        Dim cultures As System.Globalization.CultureInfo() = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.SpecificCultures Or System.Globalization.CultureTypes.InstalledWin32Cultures)

        For Each culture As System.Globalization.CultureInfo In cultures
            Dim rcbi As New RadComboBoxItem()
            rcbi.Text = culture.DisplayName + " - " + culture.DateTimeFormat.ShortDatePattern
            rcbi.Value = culture.Name
            ' Since i counts the items added so far, inserting at i appends in enumeration order.
            LocaleComboBox.Items.Insert(i, rcbi)
            i += 1
        Next

        ' Sorting afterwards sets the final order the admin sees, so the enumeration order from
        ' GetCultures does not matter.
        LocaleComboBox.Items.Sort()

    End Sub

#End Region

End Class
