' Stand-in for the Telerik UI control library, written for the System Settings page:
' the editor (a textarea), the colour picker (swatches), the upload (a file input) and the button.
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum EditorNewLineModes
        Br
    End Enum

    Public Enum EditorStripFormattingOptions
        AllExceptNewLines
    End Enum

    Public Enum EditorToolbarMode
        [Default]
    End Enum

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits List(Of EditorCssFile)
    End Class

    ''' <summary>A textarea named by UniqueID holding the HTML content.</summary>
    Public Class RadEditor
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Textarea)
        End Sub

        Public Property Content As String = ""
        ''' <summary>
        ''' Skin, ToolsFile, NewLineMode, ToolbarMode, StripFormattingOnPaste and CssFiles are only
        ''' stored, and the posted text is kept as typed, unlike Telerik's editor, which applies
        ''' these settings.
        ''' </summary>
        Public Property Skin As String
        Public Property ToolsFile As String
        Public Property NewLineMode As EditorNewLineModes
        Public Property ToolbarMode As EditorToolbarMode
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        Public ReadOnly Property CssFiles As New EditorCssFileCollection

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Content = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            ' The browser drops one line break after <textarea>, so content starting with one keeps it.
            writer.Write(vbCrLf & HttpUtility.HtmlEncode(Content))
        End Sub
    End Class

    Public Enum ColorPreset
        Apex
        Aspect
        Civic
        Concourse
        Equity
        Flow
        Foundry
        Median
        Metro
        [Module]
        Office
        Opulent
        Oriel
        Origin
        Paper
        Solstice
        Technic
        Trek
        Urban
        Verve
    End Enum

    ''' <summary>Swatches of the preset's palette; the picked colour is posted as #rrggbb in a hidden input.</summary>
    Public Class RadColorPicker
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property EnableCustomColor As Boolean
        Public Property Skin As String

        Public Property Preset As ColorPreset
            Get
                Return If(ViewState("Preset"), ColorPreset.Apex)
            End Get
            Set(value As ColorPreset)
                ViewState("Preset") = value
            End Set
        End Property

        Private ReadOnly Property ColorText As String
            Get
                Return If(CStr(ViewState("Color")), "")
            End Get
        End Property

        Public Property SelectedColor As Color
            Get
                If ColorText = "" Then Return Color.Empty
                Return Color.FromArgb(&HFF000000 Or Convert.ToInt32(ColorText.Substring(1), 16))
            End Get
            Set(value As Color)
                ' Only red, green and blue are kept as #rrggbb, so alpha is lost, and the getter
                ' always gives a fully opaque colour.
                ViewState("Color") = If(value.IsEmpty, Nothing, String.Format("#{0:x2}{1:x2}{2:x2}", value.R, value.G, value.B))
            End Set
        End Property

        ''' <summary>The stand-in's own ten colours for each preset: two rows of five hues.</summary>
        Private Shared Function Palette(preset As ColorPreset) As IEnumerable(Of String)
            Return Enumerable.Range(0, 10).Select(Function(k) Hsl((CInt(preset) * 47 + (k Mod 5) * 72) Mod 360, If(k < 5, 0.35, 0.7)))
        End Function

        Private Shared Function Hsl(h As Integer, l As Double) As String
            Dim c = (1 - Math.Abs(2 * l - 1)) * 0.6, x = c * (1 - Math.Abs((h / 60.0) Mod 2 - 1)), m = l - c / 2
            Dim rgb = {{c, x, 0}, {x, c, 0}, {0, c, x}, {0, x, c}, {x, 0, c}, {c, 0, x}}
            Return "#" & String.Concat(Enumerable.Range(0, 3).Select(Function(j) CInt((rgb(h \ 60, j) + m) * 255).ToString("x2")))
        End Function

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            ' An empty post leaves the earlier colour in place, so once a colour is picked, the
            ' browser cannot clear it.
            If posted <> "" Then ViewState("Color") = posted
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            RadClientScript.Register(Page)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute("data-preset", Preset.ToString())
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Const Box As String = "display:inline-block;width:16px;height:16px;margin:1px;border:1px solid #999;cursor:pointer;background-color:"
            writer.Write("<div class=""rcpPalette"" title=""" & Preset.ToString() & """>")
            For Each c In Palette(Preset)
                writer.Write(String.Format("<span title=""{0}"" style=""{1}{0}"" onclick=""radColorPick('{2}','{0}')""></span>", c, Box, ClientID))
            Next
            writer.Write(String.Format("</div><span id=""{0}_preview"" style=""{1}{2}""></span>", ClientID, Box, ColorText))
            If EnableCustomColor Then
                writer.Write(String.Format(" <input type=""text"" id=""{0}_custom"" size=""7"" value=""{1}"" onchange=""radColorPick('{0}',this.value)"" />", ClientID, ColorText))
            End If
            writer.Write(String.Format("<input type=""hidden"" id=""{0}_value"" name=""{1}"" value=""{2}"" />", ClientID, UniqueID, ColorText))
        End Sub
    End Class

    Public Class AsyncUploadStrings
        Public Property [Select] As String = "Select"
    End Class

    ''' <summary>A file input named by UniqueID; on postback an allowed file is saved under TargetFolder.</summary>
    Public Class RadAsyncUpload
        Inherits WebControl

        Public Property AllowedFileExtensions As String() = {}
        Public Property MaxFileInputsCount As Integer
        ''' <summary>
        ''' The file travels with the form post and is saved during OnLoad, unlike Telerik's
        ''' RadAsyncUpload, which sends files to a temporary folder before the postback. Here
        ''' MaxFileInputsCount and TemporaryFileExpiration are ignored, and OnClientFileUploadFailed
        ''' is never called.
        ''' </summary>
        Public Property OnClientFileSelected As String
        Public Property OnClientFileUploaded As String
        Public Property OnClientFileUploadFailed As String
        Public Property OnClientFileUploadRemoved As String
        Public Property Skin As String
        Public Property TargetFolder As String
        Public Property TemporaryFileExpiration As TimeSpan
        Public ReadOnly Property Localization As New AsyncUploadStrings

        ''' <summary>Runs after the page's Load and before its click handlers.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim file = Page.Request.Files(UniqueID)
            If file Is Nothing OrElse file.FileName = "" Then Return
            Dim name = file.FileName.Substring(file.FileName.LastIndexOfAny({"\"c, "/"c}) + 1)
            Dim extension = Path.GetExtension(name).TrimStart("."c)
            If AllowedFileExtensions.Any(Function(a) String.Equals(a.TrimStart("."c), extension, StringComparison.OrdinalIgnoreCase)) Then
                Dim folder = Page.MapPath(TargetFolder)
                Directory.CreateDirectory(folder)
                ' A file with the same name in the folder is overwritten, and a file whose
                ' extension is not allowed is dropped without any signal to the page.
                file.SaveAs(Path.Combine(folder, name))
            End If
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.Form.Enctype = "multipart/form-data"
            RadClientScript.Register(Page)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.Write(String.Format("<span class=""RadAsyncUpload"" style=""{0}""><label for=""{1}"">", HttpUtility.HtmlAttributeEncode(Attributes("style")), ClientID))
            writer.WriteEncodedText(Localization.Select)
            ' The browser script calls the selected and uploaded handlers one after the other as
            ' soon as a file is chosen, before anything is sent, and passes an arguments object
            ' that has only get_fileName.
            writer.Write(String.Format("</label> <input type=""file"" id=""{0}"" name=""{1}""{2} onchange=""radUpload(this,'{3}','{4}','{5}')"" /></span>",
                ClientID, UniqueID, If(IsEnabled, "", " disabled=""disabled"""), OnClientFileSelected, OnClientFileUploaded, OnClientFileUploadRemoved))
        End Sub
    End Class

    ''' <summary>A button; with OnClientClicked it calls that page function on click and does not post.</summary>
    Public Class RadButton
        Inherits Button

        Public Property OnClientClicked As String
        Public Property Skin As String

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If OnClientClicked <> "" Then
                ' Here a set OnClientClicked always returns false, even when no such function
                ' exists, so the button never posts. Unlike Telerik, where OnClientClicked runs
                ' and the button still posts back unless AutoPostBack is False or OnClientClicking
                ' cancels it.
                OnClientClick = String.Format("var f=window['{0}'];if(f)f({{get_id:function(){{return '{1}';}}}},{{}});return false;", OnClientClicked, ClientID)
            End If
        End Sub
    End Class

End Namespace
