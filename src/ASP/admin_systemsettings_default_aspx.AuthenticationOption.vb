' Builds two stretches of the system settings page's control tree: the API key page view, and the
' opening of the authentication options section with its option combo box and a yes/no radio list.
' Each builder creates one control, stores it in the matching page field where the code has one,
' applies the page's stylesheet skin before setting its own properties, and returns it to a
' parent. The parent then appends it through IParserAccessor.AddParsedSubObject. Children are
' appended in call order, and literal segments open HTML tags that later segments close, so the
' order of builder calls fixes both what renders and whether the markup nests correctly. Item
' lists are filled by separate Sub builders that receive the owner's Items collection, so a list's
' entries exist once that Sub returns.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Assembles the API key page view by alternating literal markup segments with input controls:
    ''' five radio lists, four labels, four key text boxes each followed by a literal and its own
    ''' generate link button, and one image button. APIKeyPage is assigned before any child is
    ''' built, so anything that reads that field while the children are being constructed already
    ''' sees this view. The order of the build-and-add pairs below is the order in which the
    ''' children render.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIKeyPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.APIKeyPage = ctrl
        ' The skin is applied before the ID and the children are set, so any value set explicitly
        ' afterwards overrides the theme's value instead of being overwritten by it.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "APIKeyPage"
        ' Every child below is attached through this one accessor, so moving a build-and-add pair
        ' moves that control to a different place in the rendered page.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control198
        ' Literal segments such as this one carry the static markup between inputs; dropping or
        ' reordering one can leave the surrounding tags unbalanced.
        parser.AddParsedSubObject(__ctrl)
        
        Dim AllowPreventAuditing As Global.System.Web.UI.WebControls.RadioButtonList
        AllowPreventAuditing = Me.__BuildControlAllowPreventAuditing
        parser.AddParsedSubObject(AllowPreventAuditing)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control202
        parser.AddParsedSubObject(__ctrl1)
        
        Dim ShowAPIToggleAdmins As Global.System.Web.UI.WebControls.RadioButtonList
        ShowAPIToggleAdmins = Me.__BuildControlShowAPIToggleAdmins
        parser.AddParsedSubObject(ShowAPIToggleAdmins)
        
        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control206
        parser.AddParsedSubObject(__ctrl11)
        
        Dim AnonAPIAllowed As Global.System.Web.UI.WebControls.RadioButtonList
        AnonAPIAllowed = Me.__BuildControlAnonAPIAllowed
        parser.AddParsedSubObject(AnonAPIAllowed)
        
        Dim __ctrl12 As System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control210
        parser.AddParsedSubObject(__ctrl12)
        
        Dim Label2 As Global.System.Web.UI.WebControls.Label
        Label2 = Me.__BuildControlLabel2
        parser.AddParsedSubObject(Label2)
        
        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control211
        parser.AddParsedSubObject(__ctrl13)
        
        Dim APIKey As Global.System.Web.UI.WebControls.TextBox
        ' The main key box is followed by a literal and then GenerateNewKeyButton, so the button
        ' renders right after the box. The hosts, password generator and reporting keys below
        ' repeat the same box, literal, button pattern.
        APIKey = Me.__BuildControlAPIKey
        parser.AddParsedSubObject(APIKey)
        
        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control212
        parser.AddParsedSubObject(__ctrl15)
        
        Dim GenerateNewKeyButton As Global.System.Web.UI.WebControls.LinkButton
        GenerateNewKeyButton = Me.__BuildControlGenerateNewKeyButton
        parser.AddParsedSubObject(GenerateNewKeyButton)
        
        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control214
        parser.AddParsedSubObject(__ctrl17)
        
        Dim PreventAPIKeyQS As Global.System.Web.UI.WebControls.RadioButtonList
        PreventAPIKeyQS = Me.__BuildControlPreventAPIKeyQS
        parser.AddParsedSubObject(PreventAPIKeyQS)
        
        Dim __ctrl21 As System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control218
        parser.AddParsedSubObject(__ctrl21)
        
        Dim Img1 As Global.System.Web.UI.WebControls.ImageButton
        Img1 = Me.__BuildControlImg1
        ' Img1 sits between the PreventAPIKeyQS radio list and the WinAPIAllowed radio list, with
        ' a literal on each side.
        parser.AddParsedSubObject(Img1)
        
        Dim __ctrl20 As System.Web.UI.LiteralControl
        __ctrl20 = Me.__BuildControl__control219
        parser.AddParsedSubObject(__ctrl20)
        
        Dim WinAPIAllowed As Global.System.Web.UI.WebControls.RadioButtonList
        WinAPIAllowed = Me.__BuildControlWinAPIAllowed
        parser.AddParsedSubObject(WinAPIAllowed)
        
        Dim __ctrl22 As System.Web.UI.LiteralControl
        __ctrl22 = Me.__BuildControl__control223
        parser.AddParsedSubObject(__ctrl22)
        
        Dim Label1 As Global.System.Web.UI.WebControls.Label
        Label1 = Me.__BuildControlLabel1
        parser.AddParsedSubObject(Label1)
        
        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control224
        parser.AddParsedSubObject(__ctrl19)
        
        Dim HostsAPIKey As Global.System.Web.UI.WebControls.TextBox
        HostsAPIKey = Me.__BuildControlHostsAPIKey
        ' HostsAPIKey is paired with GenerateNewHostsKeyButton, which is appended two steps later
        ' after the separating literal.
        parser.AddParsedSubObject(HostsAPIKey)
        
        Dim __ctrl16 As System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control225
        parser.AddParsedSubObject(__ctrl16)
        
        Dim GenerateNewHostsKeyButton As Global.System.Web.UI.WebControls.LinkButton
        GenerateNewHostsKeyButton = Me.__BuildControlGenerateNewHostsKeyButton
        parser.AddParsedSubObject(GenerateNewHostsKeyButton)
        
        Dim __ctrl14 As System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control227
        parser.AddParsedSubObject(__ctrl14)
        
        Dim Label3 As Global.System.Web.UI.WebControls.Label
        Label3 = Me.__BuildControlLabel3
        parser.AddParsedSubObject(Label3)
        
        Dim __ctrl10 As System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control228
        parser.AddParsedSubObject(__ctrl10)
        
        Dim PasswordGeneratorAPIKey As Global.System.Web.UI.WebControls.TextBox
        PasswordGeneratorAPIKey = Me.__BuildControlPasswordGeneratorAPIKey
        ' PasswordGeneratorAPIKey is followed by its literal and then GenerateNewPGKeyButton,
        ' keeping the same pairing as the other keys.
        parser.AddParsedSubObject(PasswordGeneratorAPIKey)
        
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control229
        parser.AddParsedSubObject(__ctrl9)
        
        Dim GenerateNewPGKeyButton As Global.System.Web.UI.WebControls.LinkButton
        GenerateNewPGKeyButton = Me.__BuildControlGenerateNewPGKeyButton
        parser.AddParsedSubObject(GenerateNewPGKeyButton)
        
        Dim __ctrl18 As System.Web.UI.LiteralControl
        __ctrl18 = Me.__BuildControl__control231
        parser.AddParsedSubObject(__ctrl18)
        
        Dim Label5 As Global.System.Web.UI.WebControls.Label
        Label5 = Me.__BuildControlLabel5
        parser.AddParsedSubObject(Label5)
        
        Dim __ctrl23 As System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control232
        parser.AddParsedSubObject(__ctrl23)
        
        Dim ReportingAPIKey As Global.System.Web.UI.WebControls.TextBox
        ReportingAPIKey = Me.__BuildControlReportingAPIKey
        ' ReportingAPIKey is the last key box; after its button, one closing literal ends the
        ' view's children.
        parser.AddParsedSubObject(ReportingAPIKey)
        
        Dim __ctrl24 As System.Web.UI.LiteralControl
        __ctrl24 = Me.__BuildControl__control233
        parser.AddParsedSubObject(__ctrl24)
        
        Dim GenerateNewReportingAPIKeyButton As Global.System.Web.UI.WebControls.LinkButton
        GenerateNewReportingAPIKeyButton = Me.__BuildControlGenerateNewReportingAPIKeyButton
        parser.AddParsedSubObject(GenerateNewReportingAPIKeyButton)
        
        Dim __ctrl25 As System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control235
        parser.AddParsedSubObject(__ctrl25)
        ' The trace call runs only after every child has been appended, so the view handed to it
        ' already holds its full subtree. The numeric arguments are passed as fixed values.
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 50137, 9323, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Returns a fixed literal that ends the API section markup and starts the authentication
    ''' options section. It holds only whitespace and HTML comments, so it adds structure to the
    ''' page source but nothing visible on the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ' Each ChrW(13) & ChrW(10) is a CRLF pair, so the emitted source keeps its line breaks and
        ' indentation.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of API Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- B" & _
            "eginning of Authentication Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 59460, 127, True})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Returns the intro literal for the authentication section. It opens a div, an outer table row
    ''' and cell, a fieldset with a legend, and then an inner div, table, row and cell, and it ends
    ''' inside that inner cell after the bold prompt. The inner td, tr and table it leaves open are
    ''' closed by the text in __BuildControl__control261, so the two literals must stay paired and
    ''' in order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
            "   The default authentication option in Passwordstate is 'Passthrough AD Authentication'. This authentication option automatically passes your domain credentials from the browser to the Passwordstate web site, and does not require any input from the user." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br " & _
            "/>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
            "       <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <fieldset style=""width: 1130px; " & _
            "height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <legend class=""title"">Web Authentication Options</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          " & _
            "                          <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <table cellpadding=""0"" cellspacin" & _
            "g=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 " & _
            "               Please specify which 'System Wide' Authentication method will apply to users who do not have any options selected as per of their 'Preferences' or via a 'User Account Policies'." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & _
            "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <strong>Choose Au" & _
            "thentication Option:</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 59647, 1464, True})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Each combo item builder sets Text for display and Value as a numeric string code, which is
    ''' what a selected value reads as. This first item carries "0".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' ApplyStyleSheetSkin runs before Text and Value are set, so these explicit values are
        ' kept.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Passthrough AD Authentication"
        ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 61380, 74, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Second item, code "1". The first five items carry codes 0 to 4 in display order, so their
    ''' zero-based index matches their code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD Authentication"
        ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 61508, 69, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and Google Authenticator"
        ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 61631, 79, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Fourth item, code "3". It is the last of the run where codes rise by one from the previous
    ''' item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and RSA SecurID Authentication"
        ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 61764, 85, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and ScramblePad Authentication"
        ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 61903, 85, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' The code jumps from "4" to "9" here. The combined manual-AD entries are listed together, and
    ''' their codes run 1–4, then the odd numbers 9–17, then 20, skipping the codes used by the
    ''' standalone options further down.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and Email Temporary Pin Code"
        ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 62042, 83, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Code "11" follows "9" in display, because "10" belongs to the standalone pin-code entry
    ''' listed later.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and AuthAnvil Authentication"
        ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 62179, 84, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and Duo Push Authentication"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 62317, 83, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and SafeNet Authentication"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 62454, 82, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Code "17" is the last odd code in the manual-AD group; the next item jumps to "20".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and One-Time Password"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 62590, 77, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Code "20" ends the manual-AD group at zero-based index 10. The standalone option with code
    ''' "21" is the final entry of the whole list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and RADIUS Authentication"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 62721, 81, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' The standalone options start here with code "5", at zero-based index 11. Their codes run 5,
    ''' 6, 7, then the even numbers 10–18, then 8, 19, 21, so they fill exactly the gaps left by the
    ''' manual-AD group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Google Authenticator"
        ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 62856, 65, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "RSA SecurID Authentication"
        ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 62975, 71, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ScramblePad Authentication"
        ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 63100, 71, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Code "10" follows "7" in display; "8" and "9" are used elsewhere in the list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Email Temporary Pin Code"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 63225, 70, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AuthAnvil Authentication"
        ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 63349, 70, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Duo Push Authentication"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 63473, 69, False})
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "SafeNet Authentication"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 63596, 68, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Code "18" sits at zero-based index 18, one of the few places where display position and code
    ''' coincide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "One-Time Password"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 63718, 63, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Code "8" is listed after "18" even though it is lower; it sits at zero-based index 19.
    ''' Neither display position nor neighbouring items predict a code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Separate Password"
        ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 63835, 62, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Code "19" is the SAML2 entry and follows "8" in display.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "SAML2 Authentication"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 63951, 66, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Code "21" is the highest. Across all 22 items, each integer from 0 to 21 appears exactly
    ''' once, so Values are unique even though they are not in numeric order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "RADIUS Authentication"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 64071, 67, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Fills the given combo item collection with 22 items by calling each item builder and adding
    ''' its result. The order of these Add calls is the order users see. Index and code coincide
    ''' only at zero-based indexes 0–4, 18 and 21; for example, index 5 holds "9" and index 11 holds
    ''' "5".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control238(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control239
        ' Add appends to the end, so if the collection already held items, these would follow them
        ' rather than replace them.
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control240
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control241
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control242
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control243
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control244
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control245
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control246
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control247
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control248
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control249
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control250
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control251
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control252
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control253
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control254
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control255
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control256
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control257
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control258
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control259
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control260
        ' The last Add places code "21" at zero-based index 21, giving 22 entries in all.
        __ctrl.Add(__ctrl22)
    End Sub
    
    ''' <summary>
    ''' Builds the authentication option combo box. It first stores the combo in
    ''' AuthenticationOption, then applies the skin, ID and explicit sizing and style, and fills the
    ''' items last through __BuildControl__control238.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.AuthenticationOption = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationOption"
        ' Skin is set explicitly after ApplyStyleSheetSkin, so this value wins over any skin
        ' supplied by the theme.
        ctrl.Skin = "Metro"
        ' With CausesValidation off, a postback raised by this combo does not run the page's
        ' validators.
        ctrl.CausesValidation = False
        ' The box is fixed at 330 pixels wide, and the drop-down is capped at 300 pixels high.
        ' With 22 items, the drop-down scrolls once the list is taller than that cap.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The style attribute is written as a raw attribute string through IAttributeAccessor,
        ' adding 5 pixels of top padding.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        
        ' Passing ctrl.Items fills the combo's own collection in place. Because this runs after
        ' the property assignments, the items are added to an already configured control.
        Me.__BuildControl__control238(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 61111, 3157, False})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Returns the literal that closes the inner table cell, row and table opened by
    ''' __BuildControl__control237. It then shows the bold prompt about auto-populating the UserID
    ''' for the manual-AD options and ends with whitespace after a line break.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ' The text is built in two assignments; this first part holds only the closing tags and
        ' line breaks.
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     " & _
            "                   </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        
        ' This assignment appends to the existing Text instead of replacing it, so the final
        ' string is the first part followed by this one.
        ctrl.Text = ctrl.Text & "                                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <strong>If one of the Manual A" & _
            "D Authentication options are selected, auto-populate the UserID field based on the current logged in Active Directory account:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                  " & _
            "      <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         "
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 64268, 504, True})
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Builds the "Yes" item with Value "True" and Selected set, so a radio list that receives it
    ''' starts with Yes chosen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Selected = True
        ctrl.Text = "Yes"
        ' ListItem is not a Control, so unlike the combo items it gets no skin call and no trace
        ' call.
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Builds the "No" item with Value "False" and no Selected flag, so it is off unless something
    ''' later selects it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function
    
    ''' <summary>
    ''' Adds Yes and then No to the given collection, so Yes has index 0 and renders first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control262(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control263
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control264
        __ctrl.Add(__ctrl2)
    End Sub
    
    ''' <summary>
    ''' Builds the yes/no radio list for auto-populating the manual UserID. It stores the list in
    ''' AutoPopManualUserID, applies the skin, sets the ID and horizontal layout, and then fills the
    ''' two items. Once filled, its SelectedValue reads "True" and its SelectedIndex is 0 unless
    ''' something changes them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoPopManualUserID() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AutoPopManualUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoPopManualUserID"
        ' Horizontal layout places both options side by side on one line.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        
        ' The items are added after the layout is set; the Yes item's Selected flag is what gives
        ' the list its initial selection.
        Me.__BuildControl__control262(ctrl.Items)
        ' As with the other controls, the trace call runs after the control is fully populated,
        ' here with both list items in place.
        Me.__PageInspector_SetTraceData(New Object(4) {ctrl, Nothing, 64772, 353, False})
        Return ctrl
    End Function
End Class
End Namespace
