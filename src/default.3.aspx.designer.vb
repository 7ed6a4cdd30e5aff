Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page

End Class
