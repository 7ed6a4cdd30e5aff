Namespace ASP

    ''' <summary>The application class named by Global.asax: each new session is loaded for the signed-in account.</summary>
    Public Class global_asax
        Inherits System.Web.HttpApplication

        Sub Session_Start(sender As Object, e As EventArgs)
            Passwordstate.Common.LoadSessionVariables()
        End Sub

    End Class

End Namespace
