' Stands in for the host's Windows sign-in (IIS signs the user in there): signs every request in
' as the user named by the appSettings entry "SignedInUser" in Web.config.
Public Class SignInModule
    Implements System.Web.IHttpModule

    Public Sub Init(ByVal Application As System.Web.HttpApplication) Implements System.Web.IHttpModule.Init
        AddHandler Application.AuthenticateRequest,
            Sub(sender As Object, e As EventArgs)
                Application.Context.User = New System.Security.Principal.GenericPrincipal(
                    New System.Security.Principal.GenericIdentity(System.Configuration.ConfigurationManager.AppSettings("SignedInUser")), New String() {})
            End Sub
    End Sub

    Public Sub Dispose() Implements System.Web.IHttpModule.Dispose
    End Sub

End Class
