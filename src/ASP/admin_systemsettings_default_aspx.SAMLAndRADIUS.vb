' Builds the server controls and static HTML for the lower part of the system-settings page: two
' SAML2 settings panels (the "HA" panel and the mobile-client panel), a RADIUS server panel, and
' the start of a two-factor settings panel. Each builder creates one object and stores any server
' control in the page field of the same name. It applies the page's stylesheet skin before setting
' its own ID, size and text, passes a five-slot trace array to __PageInspector_SetTraceData, and
' returns the object. The LiteralControl builders return fixed HTML fragments that open and close
' fieldsets, divs and table cells around the input controls, so the markup is only well-formed
' when the pieces are rendered in the order the methods appear here. The item-list helpers fill a
' collection they are given instead of returning a control: certificate-type choices for a combo
' box, and Yes/No choices for a list.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the certificate-type drop-down for the first SAML2 panel, 145 pixels wide with the
    ''' Metro skin, and hands its Items collection to __BuildControl__control290 before the combo is
    ''' traced and returned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim result As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        ' The page field is assigned before any property is set, so HASAMLCertType and the
        ' returned object are the same instance, and other page code reads and writes the
        ' selection through that field.
        HASAMLCertType = ctrl
        ' The stylesheet skin is applied first, so the ID, Skin and Width assigned on the
        ' following lines override whatever the theme supplies for those properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HASAMLCertType"
        ctrl.Skin = "Metro"
        Dim sized As Global.Telerik.Web.UI.RadComboBox = ctrl
        ' Unit(145.0, Pixel) renders as width:145px; the R suffix makes the literal a Double,
        ' which is the type this Unit constructor takes.
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(145.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ' The combo's own Items collection is passed in, so anything __BuildControl__control290
        ' adds appears directly in this control; the mobile combo below is filled the same way
        ' through __BuildControl__control297.
        __BuildControl__control290(ctrl.Items)
        Dim pageRef As admin_systemsettings_default_aspx = Me
        ' traceData has five slots (indexes 0 to 4): the object itself, Nothing, two fixed
        ' integers and a flag. In this file the flag is True for every LiteralControl and False
        ' for every server control and combo item.
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 73309
        traceData(3) = 386
        traceData(4) = False
        ' The trace call comes after every property is set, so the object handed over already
        ' carries its final ID, width and items.
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Static HTML that ends the certificate-type line with two line breaks and prints the 'X.509
    ''' Certificate:' heading, placing the certificate box that follows on its own line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' The vbCrLf pairs and runs of spaces are only whitespace; browsers collapse them, so they
        ' shape the page source but not the layout.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>X.509 Certificate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 73695
        traceData(3) = 177
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the multi-line certificate input for the first SAML2 panel: seven rows high, 500
    ''' pixels wide, starting empty, and stored in HASAMLCertificate.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        HASAMLCertificate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HASAMLCertificate"
        ' MultiLine makes the control render as a textarea, so Rows = 7 sets its visible height to
        ' seven text lines instead of the box growing with its content.
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 7
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ' Text is explicitly empty, so any stored certificate shown in this box has to be assigned
        ' after this builder runs.
        ctrl.Text = ""
        ' Going through IAttributeAccessor writes a raw style attribute onto the rendered element.
        ' overflow-y:auto shows a vertical scrollbar only once a pasted certificate is longer than
        ' the seven visible rows.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 73872
        traceData(3) = 143
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Closes the certificate textarea's line and prints the 'IDP Target URL:' heading for the
    ''' first panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 74015
        traceData(3) = 176
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the single-line IDP target URL box for the first panel, 500 pixels wide, empty by
    ''' default, and stored in HASAMLIDPTargetURL.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        HASAMLIDPTargetURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HASAMLIDPTargetURL"
        ' MaxLength 1000 renders as the input's maxlength attribute, so the browser stops
        ' accepting typing at 1000 characters; it places no check on the value the server
        ' receives.
        ctrl.MaxLength = 1000
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 74191
        traceData(3) = 105
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Prints the 'IDP Issuer URL:' heading; it differs from the target-URL heading only in its
    ''' label and one extra blank source line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 74296
        traceData(3) = 178
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the IDP issuer URL box with the same 1000-character browser limit, 500-pixel width
    ''' and empty starting text as HASAMLIDPTargetURL, stored in HASAMLIDPIssuerURL.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        HASAMLIDPIssuerURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HASAMLIDPIssuerURL"
        ctrl.MaxLength = 1000
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 74474
        traceData(3) = 105
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Fragment that ends the first SAML2 panel and opens the mobile-client one. It closes the open
    ''' div and fieldset, opens a 1130-pixel fieldset with its legend and padded div, and prints the
    ''' instructions and the note that the user's stored email must match their provider account's
    ''' email. It ends on the 'Certificate Type' label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' Because this single string both closes one fieldset and opens the next, the two panels'
        ' tags cannot be separated without splitting it. The matching closing div and fieldset for
        ' the panel opened here come from __BuildControl__control303.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Mobile Client SAML2 Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your SAML2 Provider below for the Mobile Client.<br /><br />" & vbCrLf & "                             <strong>Note:</strong> The user's email address in Passwordstate must match the email address associated with their SAML 2 provider's account.<br /><br />" & vbCrLf & vbCrLf & "                            <strong>Certificate Type</strong>" & vbCrLf & "                            ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 74579
        traceData(3) = 774
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the first certificate-type choice; Text and Value are both 'SHA1', so the label shown
    ''' and the value read back from the combo are the same string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 75511
        traceData(3) = 52
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds the second certificate-type choice, 'SHA256', the same way as
    ''' __BuildControl__control298, with matching Text and Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 75597
        traceData(3) = 56
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Fills the given combo item collection in a fixed order, SHA1 then SHA256, so SHA1 sits at
    ''' index 0 and SHA256 at index 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control297(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control298()
        ' Each item is built by its own method and added at once, so the order of the calls here
        ' is the order the user sees in the list.
        __ctrl.Add(firstItem)
        Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control299()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the mobile-client certificate-type combo. It mirrors HASAMLCertType (Metro skin, 145
    ''' pixels) but is stored in MobileSAMLCertType and filled from __BuildControl__control297.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim result As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        MobileSAMLCertType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileSAMLCertType"
        ctrl.Skin = "Metro"
        Dim sized As Global.Telerik.Web.UI.RadComboBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(145.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ' A new combo starts with no items, so after this call MobileSAMLCertType.Items holds
        ' exactly two entries, with values 'SHA1' and 'SHA256'.
        __BuildControl__control297(ctrl.Items)
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 75353
        traceData(3) = 390
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Prints the same 'X.509 Certificate:' heading as __BuildControl__control293, built as a
    ''' separate literal for the mobile panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>X.509 Certificate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 75743
        traceData(3) = 177
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the mobile panel's certificate textarea, stored in MobileSAMLCertificate. It has the
    ''' same seven rows, 500-pixel width, empty text and overflow-y:auto style as HASAMLCertificate.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        MobileSAMLCertificate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileSAMLCertificate"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 7
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 75920
        traceData(3) = 147
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Prints the 'IDP Target URL:' heading for the mobile panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76067
        traceData(3) = 176
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Mobile counterpart of HASAMLIDPTargetURL, stored in MobileSAMLIDPTargetURL, with the same
    ''' 1000-character browser limit and 500-pixel width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        MobileSAMLIDPTargetURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileSAMLIDPTargetURL"
        ctrl.MaxLength = 1000
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 76243
        traceData(3) = 109
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Prints the 'IDP Issuer URL:' heading for the mobile panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76352
        traceData(3) = 178
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Mobile counterpart of HASAMLIDPIssuerURL, stored in MobileSAMLIDPIssuerURL, with the same
    ''' width, limit and empty starting text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        MobileSAMLIDPIssuerURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileSAMLIDPIssuerURL"
        ctrl.MaxLength = 1000
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 76530
        traceData(3) = 109
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Fragment that closes the mobile SAML2 panel and opens the RADIUS panel: a new 1130-pixel
    ''' fieldset, its instructions, and a three-column table. The table's first row has the 'Server
    ''' IP Or Host Name:' label, a 10-pixel spacer cell and an open value cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' The string stops inside an open td, so the table is only well-formed if the
        ' RADIUSServerIP box is rendered next, followed by __BuildControl__control304, which
        ' begins with the closing td.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">RADIUS Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your RADIUS server below.<br /><br />" & vbCrLf & vbCrLf & "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 150px; vertical-align: top;""><strong>Server IP Or Host Name:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 76639
        traceData(3) = 868
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the server address box, stored in RADIUSServerIP. It takes free text up to 100
    ''' characters in the browser, so nothing here distinguishes an IP address from a host name or
    ''' checks either.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSServerIP() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        RADIUSServerIP = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSServerIP"
        ctrl.MaxLength = 100
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        ' All six RADIUS boxes share this 400-pixel width and the 100-character limit, narrower
        ' than the 500-pixel SAML boxes above.
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 77507
        traceData(3) = 100
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Closes the address cell and row, then opens the 'Server Port Number:' row, again ending
    ''' inside the value cell that receives the port box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 140px; vertical-align: top;""><strong>Server Port Number:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 77607
        traceData(3) = 374
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the port box as plain text with a 100-character browser limit. Nothing here
    ''' restricts it to digits, so the value arrives as a string that must be parsed by whatever
    ''' reads RADIUSServerPort.Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSServerPort() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        RADIUSServerPort = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSServerPort"
        ctrl.MaxLength = 100
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 77981
        traceData(3) = 102
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Opens the 'RADIUS Secret:' row. Here the closing tr and the opening tr share one source
    ''' line, which makes no difference to the rendered table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 140px; vertical-align: top;""><strong>RADIUS Secret:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 78083
        traceData(3) = 335
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the box for the RADIUS secret, stored in RADIUSSecret, 400 pixels wide with a
    ''' 100-character browser limit and empty initial text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSecret() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        RADIUSSecret = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSSecret"
        ctrl.MaxLength = 100
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 78418
        traceData(3) = 98
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Opens the 'Number of Retries:' row, ending inside the value cell for RADIUSRetries.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 140px; vertical-align: top;""><strong>Number of Retries:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 78516
        traceData(3) = 339
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the retry-count box. Like the port, it is a plain text field, so a count of 3
    ''' arrives as the string '3' and needs conversion by the reader.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSRetries() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        RADIUSRetries = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSRetries"
        ctrl.MaxLength = 100
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 78855
        traceData(3) = 99
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Opens the 'Send Timeout:' row, ending inside the value cell for RADIUSSendTimeout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 140px; vertical-align: top;""><strong>Send Timeout:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 78954
        traceData(3) = 334
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the send-timeout box. The unit is not part of the control: it comes from the ' in
    ''' seconds' text at the start of the next literal, so an entry of 5 appears as the box followed
    ''' by 'in seconds'.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSendTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        RADIUSSendTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSSendTimeout"
        ctrl.MaxLength = 100
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 79288
        traceData(3) = 103
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Starts with ' in seconds' so the unit sits in the same cell, right after the send-timeout
    ''' box. It then closes that row and opens the 'Receive Timeout:' row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' The leading space in ' in seconds' keeps the unit text from butting against the input
        ' box.
        Dim literal As New Global.System.Web.UI.LiteralControl(" in seconds</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 140px; vertical-align: top;""><strong>Receive Timeout:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 79391
        traceData(3) = 348
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the receive-timeout box, stored in RADIUSReceiveTimeout; its seconds label comes
    ''' from the start of __BuildControl__control309.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSReceiveTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        RADIUSReceiveTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSReceiveTimeout"
        ctrl.MaxLength = 100
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 79739
        traceData(3) = 106
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Adds ' in seconds' after the receive-timeout box, then opens the 'Time to Live (TTL):' row,
    ''' ending inside its value cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" in seconds</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 140px; vertical-align: top;""><strong>Time to Live (TTL):</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 79845
        traceData(3) = 351
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the TTL box, 400 pixels wide with a 100-character limit. The literal after it begins
    ''' directly with the closing td, so no unit label is printed beside this value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSTTL() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        RADIUSTTL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSTTL"
        ctrl.MaxLength = 100
        Dim sized As Global.System.Web.UI.WebControls.TextBox = ctrl
        Dim controlWidth As New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        sized.Width = controlWidth
        ctrl.Text = ""
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 80196
        traceData(3) = 95
        traceData(4) = False
        pageRef.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Fragment that closes the last RADIUS row, the table, the div and the fieldset. It then opens
    ''' the two-factor fieldset with its legend and padded div, prints the label for auto-populating
    ''' the user ID field, and ends after a line break.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' This is the only fragment that closes the table opened in __BuildControl__control303;
        ' moving a RADIUS box after it would place that box outside the table.
        Dim literal As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>                       " & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">SecurID Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Auto-populate the SecurID UserID field for the user:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim pageRef As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 80291
        traceData(3) = 598
        traceData(4) = True
        pageRef.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the 'Yes' choice with value 'True' and Selected set, so it is the preselected answer
    ''' unless other code changes the selection. Reading the value back gives the string 'True', not
    ''' a Boolean.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        ' Unlike the other builders, these items are not traced or skinned; ListItem is a plain
        ' list entry, not a Control.
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds the 'No' choice with value 'False', left unselected so that 'Yes' remains the
    ''' default.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Adds Yes then No to the given ListItemCollection, so 'True' is at index 0 and 'False' at
    ''' index 1. Because Yes carries Selected = True, a single-selection list using this collection
    ''' starts on Yes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control311(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control312()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control313()
        __ctrl.Add(secondItem)
    End Sub
End Class
End Namespace
