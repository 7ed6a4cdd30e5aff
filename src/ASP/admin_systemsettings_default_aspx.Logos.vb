' Builds the logo, title and base-color part of the system settings page's control tree. Each
' builder creates one control, assigns it to the page field of the same name if it has one, sets
' its properties, records page-inspector trace data and returns it. Container builders such as the
' one for LogoBaseColorDiv call child builders in a fixed sequence and attach each result, so the
' call order is the render order. Literal controls carry the static HTML and whitespace between
' server controls. Three upload controls share their failure and selection handlers, and each
' pairs with a restore button through a numbered client function.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns the whitespace literal that LogoBaseColorDiv places before the main logo image. The
    ''' DebuggerNonUserCode attribute on these builders makes the debugger step over them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control362() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        ' Registers the control with the page inspector. In this file the last array element is
        ' True for every plain-literal builder and False for every server-control builder.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93686, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the main logo image. The Src set here is only the markup default, so any code that
    ''' shows a real image must set it later through the page field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordstateLogo() As HtmlImage
        Dim __ctrl As HtmlImage = New HtmlImage()
        ' The page field and the tree hold the same instance, so code that changes
        ' PasswordstateLogo through the field changes the rendered image.
        PasswordstateLogo = __ctrl
        __ctrl.ID = "PasswordstateLogo"
        __ctrl.Src = ""
        __ctrl.Alt = "Passwordstate Home Page"
        __ctrl.Border = 0
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93720, 93, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the whitespace literal that follows the logo image inside LogoBaseColorDiv.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control363() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93813, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the div that wraps the main logo and attaches its three children.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLogoBaseColorDiv() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        LogoBaseColorDiv = __ctrl
        __ctrl.ID = "LogoBaseColorDiv"
        ' HtmlGenericControl has no typed style properties here, so the inline style is written as
        ' a raw attribute through IAttributeAccessor and rendered exactly as given.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding: 10px; border: 1px; margin-top: 5px; margin-bottom: 25px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control362()
        Dim __ctrl2 As HtmlImage
        Dim __ctrl3 As LiteralControl
        ' The parser accessor appends children in call order, so the div renders whitespace, then
        ' the image, then whitespace. Reordering these calls reorders the output.
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlPasswordstateLogo()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control363()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93570, 279, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the spacing literal between LogoBaseColorDiv and the first restore button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control364() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93849, 32, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the button that restores the main logo. It runs the client function
    ''' restoreButton1Pressed, numbered to match AsyncUpload1's handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRestoreLogoButton() As Telerik.Web.UI.RadButton
        Dim __ctrl As Telerik.Web.UI.RadButton = New Telerik.Web.UI.RadButton()
        RestoreLogoButton = __ctrl
        ' The stylesheet skin is applied before any property is set, so the explicit values below
        ' override anything the skin assigns.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RestoreLogoButton"
        __ctrl.Skin = "Metro"
        __ctrl.Text = "Restore Default Logo"
        ' OnClientClicked holds the name of a browser-side script function. The function must
        ' exist in the page script, or the click raises a script error.
        __ctrl.OnClientClicked = "restoreButton1Pressed"
        ' With validation off, clicking this button does not run the page's validators, so it
        ' works even when other fields on the page hold invalid input.
        __ctrl.CausesValidation = False
        ' The left float together with the upload control's own float keeps the button and the
        ' upload control on one row.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93881, 223, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the spacing literal between the first restore button and AsyncUpload1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control365() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94104, 32, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the caption of the upload control's select button. AsyncUpload1's builder passes it
    ''' that control's Localization strings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control366(ByVal __ctrl As Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Builds the upload control for the main logo. Its numbered client handlers, onFileUploaded1
    ''' and OnFileUploadRemoved1, tell it apart from the other two uploads, while onUploadFailed and
    ''' onFileSelected are shared.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAsyncUpload1() As Telerik.Web.UI.RadAsyncUpload
        Dim __ctrl As Telerik.Web.UI.RadAsyncUpload = New Telerik.Web.UI.RadAsyncUpload()
        AsyncUpload1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AsyncUpload1"
        __ctrl.Skin = "Metro"
        __ctrl.OnClientFileUploadFailed = "onUploadFailed"
        __ctrl.OnClientFileSelected = "onFileSelected"
        __ctrl.OnClientFileUploaded = "onFileUploaded1"
        __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved1"
        ' Allows only one file input, so at most one file is chosen per upload.
        __ctrl.MaxFileInputsCount = 1
        ' Only these three extensions are accepted, and they match the formats that the hint text
        ' names. A file such as logo.bmp is rejected by the control.
        __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg"}
        ' TimeSpan.Parse reads "00:05:00" as hours:minutes:seconds, which is five minutes. This is
        ' how long an uploaded temporary file is kept.
        __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ' The "~" prefix resolves against the application root, so files go to the images/logos
        ' folder under the site. AsyncUpload2 uses the same folder.
        __ctrl.TargetFolder = "~/images/logos/"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        ' Localization is set after the other properties through the shared-shape helper, which
        ' only changes the select button caption.
        Me.__BuildControl__control366(__ctrl.Localization)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94136, 517, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the static HTML that closes the main-logo fieldset and opens the dialog fieldset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control367() As LiteralControl
        ' The markup ends with the bold label and a trailing space, so the DialogTitle text box
        ' that follows renders inline on the same line as the label.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        " & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Dialog Title and Logo</legend>" & vbCrLf &
            "                            Please specify the Page Title and Logo for any authentication Dialogs in Passwordstate.<br /><br />" & vbCrLf &
            "                            <strong>Dialog Title Text:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94653, 428, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the dialog title text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDialogTitle() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        DialogTitle = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DialogTitle"
        ' MaxLength renders as the HTML maxlength attribute. The browser enforces it, limiting
        ' entry to 100 characters, but the TextBox does not check it on the server.
        __ctrl.MaxLength = 100
        ' The width is a fixed 300 pixels. The mobile title box uses the same width.
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95081, 89, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the line breaks between the dialog title box and the dialog logo label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control368() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95170, 72, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the literal that becomes the text of DialogLabel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control369() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("Dialog Logo")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95302, 11, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the label above the dialog logo. Its text comes from a child literal rather than from
    ''' the Text property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDialogLabel() As Label
        Dim __ctrl As Label = New Label()
        DialogLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DialogLabel"
        __ctrl.CssClass = "title"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control369()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' With a child control attached, the label renders that child inside its span, with the
        ' "title" CSS class applied.
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95242, 83, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the literal holding the size hint for the dialog logo.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control370() As LiteralControl
        ' Gives the size hint for the dialog logo, 225 by 30, and opens a bordered white div that
        ' DialogLogo sits in. The div is closed by the literal from __BuildControl__control371, so
        ' the two literals must stay paired around the image.
        Dim __ctrl As LiteralControl = New LiteralControl(" (Recommended size = 225W x 30H, and either .png .gif or .jpg format)" & vbCrLf &
            "                            <div style=""padding: 10px; border: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95325, 283, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the dialog logo image. Like the main logo, it gets its visible source only through
    ''' later code working on the DialogLogo field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDialogLogo() As HtmlImage
        Dim __ctrl As HtmlImage = New HtmlImage()
        DialogLogo = __ctrl
        __ctrl.ID = "DialogLogo"
        __ctrl.Src = ""
        __ctrl.Alt = ""
        __ctrl.Border = 0
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95608, 63, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the literal that closes the dialog logo's bordered div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control371() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95671, 68, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the restore button for the dialog logo. Its client function restoreButton2Pressed is
    ''' numbered 2 to pair with AsyncUpload2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRestoreDialogLogoButton() As Telerik.Web.UI.RadButton
        Dim __ctrl As Telerik.Web.UI.RadButton = New Telerik.Web.UI.RadButton()
        RestoreDialogLogoButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RestoreDialogLogoButton"
        __ctrl.Skin = "Metro"
        __ctrl.Text = "Restore Default Logo"
        __ctrl.OnClientClicked = "restoreButton2Pressed"
        __ctrl.CausesValidation = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95739, 229, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the spacing literal between the dialog restore button and AsyncUpload2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control372() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95968, 33, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the select caption for AsyncUpload2, in the same way as the helper for the first
    ''' upload.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control373(ByVal __ctrl As Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Builds the dialog logo upload. It has the same limits as AsyncUpload1 but calls
    ''' onFileUploaded2 and OnFileUploadRemoved2, so the client script can tell which logo slot
    ''' received a file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAsyncUpload2() As Telerik.Web.UI.RadAsyncUpload
        Dim __ctrl As Telerik.Web.UI.RadAsyncUpload = New Telerik.Web.UI.RadAsyncUpload()
        AsyncUpload2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AsyncUpload2"
        __ctrl.Skin = "Metro"
        __ctrl.OnClientFileUploadFailed = "onUploadFailed"
        __ctrl.OnClientFileSelected = "onFileSelected"
        __ctrl.OnClientFileUploaded = "onFileUploaded2"
        __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved2"
        ' As with the main logo, only one file may be chosen, only png, gif or jpg is accepted,
        ' and temporary files are kept for five minutes.
        __ctrl.MaxFileInputsCount = 1
        __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg"}
        __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ' This is the same target folder as AsyncUpload1, so the main and dialog logos are saved
        ' to one directory.
        __ctrl.TargetFolder = "~/images/logos/"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control373(__ctrl.Localization)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96001, 517, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the static HTML that closes the dialog fieldset and opens the mobile client
    ''' fieldset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control374() As LiteralControl
        ' This closes the dialog fieldset and opens the mobile client one. The markup ends with
        ' the bold title label, so MobileTitle renders right after it.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf &
            "                         " & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Mobile Client Title and Logo</legend>" & vbCrLf &
            "                            Please specify the Logo you would like to use for the Passwordstate Mobile Client." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                             <strong>Page Title Text:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96518, 460, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile title text box, with the same 100-character limit and 300-pixel width as
    ''' DialogTitle.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileTitle() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        MobileTitle = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileTitle"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96978, 89, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the line breaks between the mobile title box and the mobile logo label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control375() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97067, 72, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the literal that becomes the text of Label4.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control376() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("Mobile Client Logo")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97194, 18, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile logo label in the same way as DialogLabel, with its text held in a child
    ''' literal and the "title" CSS class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel4() As Label
        Dim __ctrl As Label = New Label()
        Label4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label4"
        __ctrl.CssClass = "title"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control376()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97139, 85, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the literal holding the size hint for the mobile logo.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control377() As LiteralControl
        ' The recommended mobile size is 240 by 26, which differs from the dialog logo's 225 by
        ' 30. This literal also opens the bordered div around MobileLogo, which is closed by the
        ' literal from __BuildControl__control378.
        Dim __ctrl As LiteralControl = New LiteralControl(" (Recommended size = 240W x 26H, and either .png .gif or .jpg format)" & vbCrLf &
            "                            <div style=""padding: 10px; border: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97224, 283, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile logo image shown inside the bordered div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileLogo() As HtmlImage
        Dim __ctrl As HtmlImage = New HtmlImage()
        MobileLogo = __ctrl
        __ctrl.ID = "MobileLogo"
        __ctrl.Src = ""
        __ctrl.Alt = ""
        __ctrl.Border = 0
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97507, 63, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the literal that closes the mobile logo's bordered div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control378() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97570, 68, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the restore button for the mobile logo. Its client function restoreButton3Pressed
    ''' pairs with AsyncUpload3's numbered handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRestoreMobileLogoButton() As Telerik.Web.UI.RadButton
        Dim __ctrl As Telerik.Web.UI.RadButton = New Telerik.Web.UI.RadButton()
        RestoreMobileLogoButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RestoreMobileLogoButton"
        __ctrl.Skin = "Metro"
        ' This button's caption reads "Restore Mobile Logo", unlike the other two, which read
        ' "Restore Default Logo".
        __ctrl.Text = "Restore Mobile Logo"
        __ctrl.OnClientClicked = "restoreButton3Pressed"
        __ctrl.CausesValidation = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97638, 228, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the spacing literal between the mobile restore button and AsyncUpload3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control379() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97866, 33, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the select caption for AsyncUpload3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control380(ByVal __ctrl As Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Builds the mobile logo upload, with handlers numbered 3. Its file-count, extension and
    ''' expiry rules match the other two uploads.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAsyncUpload3() As Telerik.Web.UI.RadAsyncUpload
        Dim __ctrl As Telerik.Web.UI.RadAsyncUpload = New Telerik.Web.UI.RadAsyncUpload()
        AsyncUpload3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AsyncUpload3"
        __ctrl.Skin = "Metro"
        __ctrl.OnClientFileUploadFailed = "onUploadFailed"
        __ctrl.OnClientFileSelected = "onFileSelected"
        __ctrl.OnClientFileUploaded = "onFileUploaded3"
        __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved3"
        __ctrl.MaxFileInputsCount = 1
        __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg"}
        __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ' Unlike the other two uploads, this one saves into the mobile/images folder under the
        ' application root. Code that reads the mobile logo back must look there.
        __ctrl.TargetFolder = "~/mobile/images/"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control380(__ctrl.Localization)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97899, 518, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the static HTML that closes the mobile fieldset and opens the base color section.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control381() As LiteralControl
        ' This closes the mobile fieldset and opens a two-level table. The base color fieldset is
        ' fixed at 520 pixels, and the markup leaves an inner cell open for the palette controls
        ' that follow.
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf &
            "                         " & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                        <table style=""border: 0px"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                    <fieldset style=""width: 520px;"">" & vbCrLf &
            "                                    <legend class=""title"">Base Color</legend>" & vbCrLf &
            "                                        Please select the Base Color to use throughout Passwordstate.<br /><br />" & vbCrLf &
            "                                        <strong>Color Palette</strong>" & vbCrLf &
            "                                        <table style=""border: 0px;"">" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98417, 833, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the whitespace literal that follows the opened palette cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control382() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99314, 46, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns one palette entry for the base color combo box. The caller adds it to the combo box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control384() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ' The item gets the stylesheet skin before its text and value are set, in the same order
        ' as the other skinned controls.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Apex"
        ' Text and Value are identical, so the posted value is the displayed palette name.
        ' Renaming one without the other would break any lookup by name.
        __ctrl.Value = "Apex"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99591, 52, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the palette entry "Aspect", built the same way, with text equal to value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control385() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Aspect"
        __ctrl.Value = "Aspect"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99693, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the palette entry "Civic", built the same way, with text equal to value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control386() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99799, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the palette entry "Concourse", built the same way, with text equal to value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control387() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99903, 62, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the palette entry "Equity", built the same way as the entries before it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control388() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100015, 56, False})
        Return __ctrl
    End Function

End Class
End Namespace
