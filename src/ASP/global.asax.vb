Namespace ASP
' The compiled application class of the site (no Global.asax code of its own).
Public Class global_asax
    Inherits Global.System.Web.HttpApplication
End Class
End Namespace
