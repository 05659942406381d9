' Stand-in for Windows sign-in, which the site has in production and which is not to be had
' here: the account name of a Basic Authorization header becomes the signed-in user (the
' password is not checked); a request without one is answered 401.
Imports System.Security.Principal
Imports System.Text
Imports System.Web

Public Class BasicSignInModule
    Implements IHttpModule

    Public Sub Init(ByVal app As HttpApplication) Implements IHttpModule.Init
        AddHandler app.AuthenticateRequest, AddressOf Authenticate
    End Sub

    Private Sub Authenticate(ByVal sender As Object, ByVal e As EventArgs)
        Dim context As HttpContext = CType(sender, HttpApplication).Context
        Dim header As String = context.Request.Headers("Authorization")
        If header IsNot Nothing AndAlso header.StartsWith("Basic ") Then
            Dim account As String = Encoding.UTF8.GetString(Convert.FromBase64String(header.Substring(6))).Split(":"c)(0)
            context.User = New GenericPrincipal(New GenericIdentity(account, "Basic"), New String() {})
        Else
            context.Response.StatusCode = 401
            context.Response.AddHeader("WWW-Authenticate", "Basic realm=""App""")
            CType(sender, HttpApplication).CompleteRequest()
        End If
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub

End Class
