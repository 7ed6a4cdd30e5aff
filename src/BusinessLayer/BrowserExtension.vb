Namespace Passwordstate

    Public Class BrowserExtension

        ''' <summary>
        ''' Adds a URL the browser extension ignores. userID and siteID "0" mean no particular user or
        ''' site; systemWide "True" makes it apply to everyone.
        ''' </summary>
        Public Shared Sub AddIgnoredURL(ignoredURL As String, userID As String, siteID As String, systemWide As String)
            Database.Execute("INSERT INTO ""BrowserExtensionIgnoredURLs"" (""URL"", ""UserID"", ""SiteID"", ""SystemWide"") VALUES (@p0, @p1::integer, @p2::integer, @p3::boolean)",
                             ignoredURL, userID, siteID, systemWide)
        End Sub

    End Class

End Namespace
