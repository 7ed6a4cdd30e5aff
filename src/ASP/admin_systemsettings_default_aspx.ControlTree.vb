' Builds this page's control tree when the framework initializes it. Five children are added to
' the page in a fixed sequence: a literal, the head, another literal, the form and a closing
' literal. View state encryption is forced on, and request validation is switched off once the
' tree exists.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_systemsettings_default_aspx)
        ' Always encrypts view state, whatever the individual controls ask for.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim literalBeforeHead As System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim literalBeforeForm As System.Web.UI.LiteralControl
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim literalAfterForm As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The page renders its children in the order they are added, so reordering these calls
        ' moves the markup.
        parser.AddParsedSubObject(literalBeforeHead)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        literalBeforeForm = __BuildControl__control7()
        parser.AddParsedSubObject(literalBeforeForm)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        literalAfterForm = __BuildControl__control1120()
        parser.AddParsedSubObject(literalAfterForm)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Set last, after the base initialization and the tree build, so it applies to this page's
        ' whole request.
        ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' The same constant comes back on every call.
        Dim hashCode As Integer = 1734504245
        Return hashCode
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
