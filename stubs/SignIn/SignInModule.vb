' Stand-in for IIS's Windows authentication: sets the signed-in account (HttpContext.User) from
' web.config appSettings "SignInAccount", as IIS would report a signed-in Windows user. Tests may
' sign in as another account with a cookie "SignInAccount". Register it in web.config.
Imports System.Security.Principal

Public Class SignInModule
    Implements IHttpModule

    Public Sub Init(application As HttpApplication) Implements IHttpModule.Init
        AddHandler application.AuthenticateRequest,
            Sub(sender As Object, e As EventArgs)
                Dim account As String = ConfigurationManager.AppSettings("SignInAccount")
                Dim cookie As HttpCookie = application.Request.Cookies("SignInAccount")
                If cookie IsNot Nothing Then account = cookie.Value
                application.Context.User = New GenericPrincipal(New GenericIdentity(If(account, "")), New String() {})
            End Sub
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub

End Class
