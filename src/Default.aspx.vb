Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page

End Class
