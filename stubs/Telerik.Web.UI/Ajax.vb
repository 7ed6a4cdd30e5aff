' Stand-in for the Telerik UI control library, written for the System Settings page:
' the ajax manager, panel, code/script blocks and script manager. Postbacks are full postbacks.
Imports System.Collections.Generic
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    ''' <summary>Keeps its settings and shows alerts; renders nothing.</summary>
    Public Class RadAjaxManager
        Inherits WebControl

        Private _alerts As Integer

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        ''' <summary>Shows the text in a browser alert when the response loads; "\n" in it is a line break.</summary>
        Public Sub Alert(text As String)
            _alerts += 1
            ScriptManager.RegisterStartupScript(Page, GetType(RadAjaxManager), "alert" & _alerts,
                "alert('" & HttpUtility.JavaScriptStringEncode(text.Replace("\n", vbLf)) & "');", True)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

End Namespace
