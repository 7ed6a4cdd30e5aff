Namespace Passwordstate

    Public Class Common

        ''' <summary>
        ''' Loads the Session for the signed-in account (HttpContext.User.Identity.Name): its UserID and
        ''' EmailAddress when the account is in "Users", then every column of the settings row under its
        ''' own name. Runs when a session starts and after the settings are saved.
        ''' </summary>
        Public Shared Sub LoadSessionVariables()
            Dim session As HttpSessionState = HttpContext.Current.Session
            Dim user As DataTable = Database.Query("SELECT ""UserID"", ""EmailAddress"" FROM ""Users"" WHERE lower(""UserName"") = lower(@p0)", HttpContext.Current.User.Identity.Name)
            If user.Rows.Count > 0 Then
                session("UserID") = user.Rows(0)("UserID")
                session("EmailAddress") = user.Rows(0)("EmailAddress")
            End If
            Dim settings As DataTable = Database.Query("SELECT * FROM ""SystemSettings""")
            For Each column As DataColumn In settings.Columns
                session(column.ColumnName) = settings.Rows(0)(column)
            Next
        End Sub

        ''' <summary>A session that holds no user is sent to the session-expired page with this page's URL.</summary>
        Public Shared Sub QuerySessionStatus(pageURL As String)
            If CStr(HttpContext.Current.Session("UserID")) = "" Then
                HttpContext.Current.Response.Redirect("/error/sessionexpired.aspx?URL=" & HttpUtility.UrlEncode(pageURL), True)
            End If
        End Sub

        ''' <summary>The style element applying the stored base colour to the title bar and the background colour to the page.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Dim session As HttpSessionState = HttpContext.Current.Session
            Return "<style type=""text/css"">" & vbCrLf &
                "    div.title { background-color: " & CStr(session("BaseColor")) & "; }" & vbCrLf &
                "    body, .outerPageContainer { background-color: " & CStr(session("BackgroundColor")) & "; }" & vbCrLf &
                "</style>"
        End Function

        Public Shared Function QueryAllowedIPRanges() As String
            Return CStr(Database.Settings("AllowedIPRanges").Rows(0)(0))
        End Function

        Public Shared Function QueryAPIAllowedIPRanges() As String
            Return CStr(Database.Settings("APIAllowedIPRanges").Rows(0)(0))
        End Function

        Public Shared Function QueryEmergencyAccessAllowedIPRanges() As String
            Return CStr(Database.Settings("EmergencyAllowedIPRanges").Rows(0)(0))
        End Function

    End Class

End Namespace
