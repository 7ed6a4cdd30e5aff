' Gives this page class an explicit public parameterless constructor.
Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Empty body, so only the base Page constructor runs.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
