Partial Public Class admin_systemsettings_default
    Inherits Global.System.Web.UI.Page

End Class
