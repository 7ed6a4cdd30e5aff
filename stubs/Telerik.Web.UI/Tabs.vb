' Stand-in for the Telerik UI control library, written for the System Settings page:
' the tab strip and the multi-page it switches in the browser.
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Class RadTab
        Inherits Control

        Public Property Text As String = ""
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    ''' <summary>Tab links; tab N shows page view N of the multi-page named by MultiPageID.
    ''' The chosen index is posted in a hidden input named by UniqueID.</summary>
    Public Class RadTabStrip
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public ReadOnly Property Tabs As New RadTabCollection
        Public Property MultiPageID As String
        Public Property SelectedIndex As Integer
        ''' <summary>
        ''' Orientation, Skin and CausesValidation are stored but never used. A tab click only
        ''' switches views in the browser and never posts by itself.
        ''' </summary>
        Public Property Orientation As TabStripOrientation
        Public Property CausesValidation As Boolean = True
        Public Property Skin As String

        Public Function FindTabByText(text As String) As RadTab
            Return Tabs.Find(Function(t) t.Text = text)
        End Function

        Protected Overrides Function SaveViewState() As Object
            ' Only each tab's Visible flag is saved, by position, so the tabs must already exist
            ' again, for example from markup, before view state loads. Unlike Telerik, which keeps
            ' added tabs in view state.
            Return New Pair(MyBase.SaveViewState(), String.Concat(Tabs.Select(Function(t) If(t.Visible, "1", "0"))))
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            Dim flags = CStr(p.Second)
            For n = 0 To Math.Min(flags.Length, Tabs.Count) - 1
                ' Flags past the current tab count, or tabs past the saved flags, are skipped, so
                ' adding or removing tabs between requests shifts which tab gets which flag.
                Tabs(n).Visible = flags(n) = "1"c
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            SelectedIndex = CInt(postCollection(postDataKey))
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            RadClientScript.Register(Page)
            ' The multi-page is found only in the strip's own naming container, and its
            ' SelectedIndex is set just before rendering, so a SelectedIndex set on it earlier in
            ' the request is overwritten.
            Dim multiPage = TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            If multiPage IsNot Nothing Then multiPage.SelectedIndex = SelectedIndex
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadTabStrip")
            writer.AddAttribute("data-multipage", MultiPageID)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.Write("<ul class=""rtsUL"">")
            For n = 0 To Tabs.Count - 1
                If Not Tabs(n).Visible Then Continue For
                writer.Write(String.Format("<li class=""rtsLI""><a href=""#"" data-index=""{0}""{1} onclick=""return radTabSelect('{2}',{0});"">",
                    n, If(n = SelectedIndex, " class=""rtsSelected""", ""), ClientID))
                writer.WriteEncodedText(Tabs(n).Text)
                writer.Write("</a></li>")
            Next
            writer.Write(String.Format("</ul><input type=""hidden"" id=""{0}_index"" name=""{1}"" value=""{2}"" />", ClientID, UniqueID, SelectedIndex))
        End Sub
    End Class

    ''' <summary>A div of its page views; only the selected one is displayed.</summary>
    Public Class RadMultiPage
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property SelectedIndex As Integer

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim n = 0
            ' Only direct RadPageView children are counted, and the script's rmpView test counts
            ' the same children by class, so an index like 2 means the third page view on both
            ' server and browser.
            For Each view In Controls.OfType(Of RadPageView)()
                If n = SelectedIndex Then view.Style.Remove("display") Else view.Style("display") = "none"
                n += 1
            Next
            MyBase.RenderContents(writer)
        End Sub
    End Class

    Public Class RadPageView
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            CssClass = "rmpView"
        End Sub
    End Class

    ''' <summary>The little inline script the controls' markup calls.</summary>
    Friend Module RadClientScript
        Private Const Script As String =
            "function radTabSelect(id,i){var t=document.getElementById(id),a=t.getElementsByTagName('a'),k,n=0;" &
            "document.getElementById(id+'_index').value=i;" &
            "for(k=0;k<a.length;k++)a[k].className=a[k].getAttribute('data-index')==i?'rtsSelected':'';" &
            "var m=document.getElementById(t.getAttribute('data-multipage'));" &
            "if(m)for(k=0;k<m.children.length;k++)if(/\brmpView\b/.test(m.children[k].className))m.children[k].style.display=(n++==i)?'':'none';" &
            "return false;}" & vbLf &
            "function radColorPick(id,c){if(!/^#?[0-9a-f]{6}$/i.test(c))return;c=('#'+c.replace('#','')).toLowerCase();" &
            "document.getElementById(id+'_value').value=c;document.getElementById(id+'_preview').style.backgroundColor=c;" &
            "var t=document.getElementById(id+'_custom');if(t)t.value=c;}" & vbLf &
            "function radUpload(i,selected,uploaded,removed){var s={get_id:function(){return i.id;}}," &
            "n=i.value.replace(/^.*[\\\/]/,''),a={get_fileName:function(){return n;}};" &
            "if(n){if(window[selected])window[selected](s,a);if(window[uploaded])window[uploaded](s,a);}" &
            "else if(window[removed])window[removed](s,a);}" & vbLf

        Sub Register(page As Page)
            page.ClientScript.RegisterClientScriptBlock(GetType(RadClientScript), "rad", Script, True)
        End Sub
    End Module

End Namespace
