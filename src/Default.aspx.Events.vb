' Handles postback events on the admin system settings page. The test-mail button builds an SMTP
' client and message straight from the mail fields on the form and the signed-in user's session
' email, then reports the outcome through an Ajax alert or a startup script. Other handlers fill
' API key boxes with generated keys, lock or unlock dependent controls when a choice changes,
' switch palette previews, and toggle whether the Duo secret is masked. ValidateScrambleDetails
' relies on the shared IsNumeric defined here, not the built-in VB function of the same name.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Net.Mail
Imports Passwordstate

Partial Class admin_systemsettings_default
    Inherits Page


    Protected Sub TestButton_Click(sender As Object, e As EventArgs) Handles TestButton.Click
        Dim FromAddress, BodyOfEMail As String
        Dim Subject As String = ""
        FromAddress = ""
        Dim ToAddress As String = ""

        Try
            ' A missing session value compares equal to an empty string in VB, so a user without a
            ' stored address takes the alert branch and no mail is attempted.
            If Session("EmailAddress") <> "" Then
                FromAddress = MB_SMTPAddress.Text
                ToAddress = Session("EmailAddress")

                'Send an Email. 
                Using SMTPServer As New SmtpClient()
                    ' The timeout is in milliseconds, so 300000 allows five minutes before the
                    ' send fails into the Catch block.
                    SMTPServer.Timeout = 300000
                    SMTPServer.Host = EmailServer.Text
                    ' The port text is converted to an integer implicitly, so a non-numeric entry
                    ' throws and ends in the generic mail error alert.
                    SMTPServer.Port = PortNumber.Text
                    ' SSL is only switched on for the exact value "True"; any other value leaves
                    ' the client default in place.
                    If MailTLS.SelectedValue = "True" Then
                        SMTPServer.EnableSsl = True
                    End If

                    ' Credentials are only set when the mailbox option is "True"; otherwise the
                    ' client keeps its default settings.
                    If UseMailboxtoSend.SelectedValue = "True" Then
                        SMTPServer.UseDefaultCredentials = False
                        If DomainName.Text <> "" Then
                            SMTPServer.Credentials = New System.Net.NetworkCredential((DomainName.Text & "\" & UserName.Text), Password.Text)
                        Else
                            SMTPServer.Credentials = New System.Net.NetworkCredential(UserName.Text, Password.Text)
                        End If
                    End If

                    SMTPServer.DeliveryMethod = SmtpDeliveryMethod.Network

                    Using MailMsg As New MailMessage()
                        MailMsg.To.Clear()
                        MailMsg.IsBodyHtml = True
                        MailMsg.Subject = "Test Email from Passwordstate"
                        BodyOfEMail = "<span style=""font-family: 'verdana','sans-serif'; font-size: 0.8em;"">Test email from Passwordstate.<br><br>"
                        BodyOfEMail += "If you have received this email, but are still not receiving other emails from Passwordstate as expected, you can check the following things:<br><br>"
                        BodyOfEMail += "1. Check to see if there are any 'Email Templates' disabled<br>"
                        BodyOfEMail += "2. Check to see if there are any disabled emails for 'Email Notification Groups'<br>"
                        BodyOfEMail += "3. Check to see if the user has disabled email notifications as per their 'Preferences'<br>"
                        BodyOfEMail += "4. Check with Application Event Log on your web server for any errors.<br><br><br>"
                        ' The body states that this test goes straight to the mail server and
                        ' skips the queue table, so a success here does not prove queued mail is
                        ' being sent.
                        BodyOfEMail += "Note: This test does not add records to the QueuedEmail table as per normal operation - it sends directly from the web site. It is the Passwordstate Windows Service which checks for records in the QueuedEmail table once a minute, and sends them if any records are found."
                        BodyOfEMail += "</span>"
                        MailMsg.From = New MailAddress(FromAddress)
                        MailMsg.To.Add(New MailAddress(ToAddress))
                        MailMsg.Body = BodyOfEMail
                        SMTPServer.Send(MailMsg)

                    End Using
                End Using

                ' Runs the client-side TestEmailSettings routine with 'Finished' once Send returns
                ' without throwing.
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", "TestEmailSettings('Finished');", True)
            Else
                RadAjaxManager1.Alert("Your account in Passwordstate does not have an email address associated with it. Please update your account details on the screen Administration -> Passwordstate Administration -> User Accounts, log off and then back on, and then try again.")
            End If

        Catch ex As Exception
            ' Every failure lands here, from a bad address or port to an authentication or network
            ' error, and all of them get the same message.
            RadAjaxManager1.Alert("There is an issue sending emails from Passwordstate to your email address of '" & Session("EmailAddress") & "'. Please check your mail server settings and email address are correct.\n\n")
        End Try
    End Sub

    ''' <summary>
    ''' Returns False if any check fails and alerts all collected messages at once, so more checks
    ''' can be added that each append to Errors.
    ''' </summary>
    Function ValidateScrambleDetails() As Boolean
        Dim ReturnValue As Boolean = True
        Dim Errors As String = ""

        If IsNumeric(ScramblePadMinPinLength.Text) = False Then
            ReturnValue = False
            ' The literal \n is sent inside the alert text, where the client-side alert reads it
            ' as a line break.
            Errors += "- Please enter a valid number for the ScramblePad Pin Length." & "\n"
        End If

        If Errors <> "" Then
            RadAjaxManager1.Alert(Errors)
        End If

        Return ReturnValue
    End Function

    ''' <summary>
    ''' Accepts only an optional leading minus followed by digits: "12" and "-12" pass, while "1-2",
    ''' "4.5", " 7" and the empty string fail.
    ''' </summary>
    Public Shared Function IsNumeric(ByVal strVal As String) As Boolean
        ' Rejects any character that is not a digit or hyphen, and the second pattern then
        ' enforces where the hyphen may appear.
        Dim illegalChar As New Text.RegularExpressions.Regex("[^0-9-]")
        Dim compactBrace As New Text.RegularExpressions.Regex("^-[0-9]+$|^[0-9]+$")
        Return Not illegalChar.IsMatch(strVal) AndAlso compactBrace.IsMatch(strVal)
    End Function

    Protected Sub GenerateNewKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewKeyButton.Click
        Dim APIPassword As String = ""
        ' The three other key buttons pass the same argument list, so they produce keys in the
        ' same format; change them together to keep that true.
        APIPassword = RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        APIKey.Text = APIPassword
    End Sub

    Protected Sub ADSyncInterval_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ADSyncInterval.SelectedIndexChanged
        ' A non-zero interval means syncing repeats on that interval, so the hour and minute are
        ' reset to 00 and locked. Zero re-enables them and keeps their values.
        If ADSyncInterval.SelectedValue <> 0 Then
            AD_HourRadComboBox.SelectedValue = "00"
            AD_MinuteRadComboBox.SelectedValue = "00"
            AD_HourRadComboBox.Enabled = False
            AD_MinuteRadComboBox.Enabled = False
        Else
            AD_HourRadComboBox.Enabled = True
            AD_MinuteRadComboBox.Enabled = True
        End If
    End Sub

    Protected Sub BaseColorPalette_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles BaseColorPalette.SelectedIndexChanged
        ' Enum.Parse is case-sensitive and throws if the selected value is not a ColorPreset
        ' member name, so the combo values must match those names exactly.
        BasePalettePreview.Preset = CType([Enum].Parse(GetType(ColorPreset), BaseColorPalette.SelectedValue), ColorPreset)
    End Sub

    Protected Sub BackgroundColorPalette_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles BackgroundColorPalette.SelectedIndexChanged
        BackgroundPalettePreview.Preset = CType([Enum].Parse(GetType(ColorPreset), BackgroundColorPalette.SelectedValue), ColorPreset)
    End Sub


    Protected Sub ToggleDuoSecretKeyButton_Click(sender As Object, e As ImageClickEventArgs) Handles ToggleDuoSecretKeyButton.Click
        If DuoSecretKey.TextMode = TextBoxMode.SingleLine Then
            DuoSecretKey.TextMode = TextBoxMode.Password
            ToggleDuoSecretKeyButton.ImageUrl = "~/images/zoomin.png"
            ' A password-mode TextBox does not render its Text, so the value attribute is set to
            ' keep the secret in the box across the switch.
            DuoSecretKey.Attributes.Add("value", DuoSecretKey.Text)
        Else
            DuoSecretKey.TextMode = TextBoxMode.SingleLine
            ToggleDuoSecretKeyButton.ImageUrl = "~/images/zoomout.png"
            DuoSecretKey.Attributes.Add("value", DuoSecretKey.Text)
        End If
    End Sub

    Protected Sub GenerateNewHostsKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewHostsKeyButton.Click
        Dim APIPassword As String = ""
        APIPassword = RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        HostsAPIKey.Text = APIPassword
    End Sub

    Protected Sub GenerateNewPGKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewPGKeyButton.Click
        Dim APIPassword As String = ""
        APIPassword = RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        PasswordGeneratorAPIKey.Text = APIPassword
    End Sub

    Private Sub GenerateNewReportingAPIKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewReportingAPIKeyButton.Click
        Dim APIPassword As String = ""
        APIPassword = RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        ReportingAPIKey.Text = APIPassword
    End Sub

    Protected Sub ShowManageFolderPermissions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ShowManageFolderPermissions.SelectedIndexChanged
        If ShowManageFolderPermissions.SelectedValue = "False" Then
            ' Hiding folder permission management also forces permission propagation off and locks
            ' it. Turning it back on unlocks it but does not restore the earlier value.
            AllowPermissionProp.SelectedValue = False
            AllowPermissionProp.Enabled = False
        Else
            AllowPermissionProp.Enabled = True
        End If
    End Sub

    Private Sub PreventPersonalGenerator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PreventPersonalGenerator.SelectedIndexChanged
        ' Runs QueryPasswordGenerators again with False each time this setting changes.
        QueryPasswordGenerators(False)
    End Sub

End Class
