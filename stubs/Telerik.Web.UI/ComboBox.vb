' Stand-in for the Telerik UI control library, written for the System Settings page:
' the combo box, rendered as a plain <select> whose items are kept in view state.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Only None and Ascending exist here, while Telerik's RadComboBoxSort also has Descending.
    ''' </summary>
    Public Enum RadComboBoxSort
        None
        Ascending
    End Enum

    Public Class RadComboBoxItem
        Inherits Control

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ToolTip As String = ""
        Public Property ImageUrl As String = ""
        Public Property Enabled As Boolean = True
        ''' <summary>
        ''' Selected is Friend here, so page code can only select an item through SelectedValue,
        ''' unlike Telerik, whose RadComboBoxItem has a public Selected property.
        ''' </summary>
        Friend Selected As Boolean

        Public Sub New()
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)

        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return Find(Function(i) i.Text = text)
        End Function

        ''' <summary>Sorts the items by their text.</summary>
        Public Shadows Sub Sort()
            MyBase.Sort(Function(a, b) String.Compare(a.Text, b.Text, StringComparison.CurrentCulture))
        End Sub
    End Class

    ''' <summary>
    ''' These arguments carry nothing, unlike Telerik's, which give the new and old Text and Value
    ''' of the selection.
    ''' </summary>
    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    ''' <summary>A select named by UniqueID; the posted value chooses the item.</summary>
    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Private _postBack As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        ''' <summary>
        ''' Skin, Sort, MaxHeight, DropDownWidth and DropDownCssClass are stored but never read, so
        ''' they change neither the markup nor the item order, unlike Telerik, which applies them.
        ''' </summary>
        Public Property Skin As String
        Public Property Sort As RadComboBoxSort
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler

        ''' <summary>The chosen item; with none chosen, the first one the browser would show.</summary>
        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Return If(Items.Find(Function(i) i.Selected), Items.Find(Function(i) i.Visible AndAlso i.Enabled))
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Dim item = SelectedItem
                Return If(item Is Nothing, "", item.Value)
            End Get
            Set(value As String)
                Dim found = Items.Find(Function(i) i.Value = value)
                For Each i In Items
                    i.Selected = i Is found
                Next
            End Set
        End Property

        Protected Overrides Function SaveViewState() As Object
            Dim list As New ArrayList()
            For Each i In Items
                list.Add(New Object() {i.Text, i.Value, i.ToolTip, i.ImageUrl, i.Enabled, i.Visible, i.Selected})
            Next
            Return New Pair(MyBase.SaveViewState(), list)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            Items.Clear()
            For Each o As Object() In CType(p.Second, ArrayList)
                Items.Add(New RadComboBoxItem(o(0), o(1)) With {.ToolTip = o(2), .ImageUrl = o(3), .Enabled = o(4), .Visible = o(5), .Selected = o(6)})
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim before = SelectedValue
            SelectedValue = postCollection(postDataKey)
            Return SelectedValue <> before
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs())
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' The postback reference is built without validation, so CausesValidation has no
            ' effect here, unlike Telerik, which runs the page validators before an autopostback
            ' when CausesValidation is True.
            If AutoPostBack Then _postBack = Page.ClientScript.GetPostBackEventReference(Me, "")
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, _postBack)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected = SelectedItem
            For Each i In Items
                If Not i.Visible Then Continue For
                writer.Write(String.Format("<option value=""{0}""{1}{2}{3}>{4}</option>", HttpUtility.HtmlAttributeEncode(i.Value),
                    If(i Is selected, " selected=""selected""", ""), If(i.Enabled, "", " disabled=""disabled"""),
                    If(i.ToolTip = "", "", " title=""" & HttpUtility.HtmlAttributeEncode(i.ToolTip) & """"), HttpUtility.HtmlEncode(i.Text)))
            Next
        End Sub
    End Class

End Namespace
