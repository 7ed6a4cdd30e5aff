Namespace Passwordstate

    Public Class User

        ''' <summary>Turns load-on-demand off for every user (nested password lists need the whole tree).</summary>
        Public Shared Sub DisableLODForAllUsers()
            Database.Execute("UPDATE ""Users"" SET ""LoadOnDemand"" = false")
        End Sub

    End Class

End Namespace
