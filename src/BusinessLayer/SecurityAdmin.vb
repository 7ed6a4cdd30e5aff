Namespace Passwordstate

    Public Class SecurityAdmin

        ''' <summary>True only when the session's user holds the named security administrator role.</summary>
        Public Shared Function QueryIfSecurityAdminRole(roleName As String) As Boolean
            Return Database.Query("SELECT 1 FROM ""SecurityAdministrators"" WHERE ""UserID"" = @p0 AND ""RoleName"" = @p1",
                                  HttpContext.Current.Session("UserID"), roleName).Rows.Count > 0
        End Function

    End Class

End Namespace
