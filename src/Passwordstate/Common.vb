Imports System.Configuration
Imports System.Web

Namespace Passwordstate

    Public Class Common

        ' The session check on each of a page's requests: a new or timed out session takes the
        ' signed-in account as its UserID.
        Public Shared Sub QuerySessionStatus(ByVal strPath As String)
            If HttpContext.Current.Session("UserID") Is Nothing Then
                HttpContext.Current.Session("UserID") = HttpContext.Current.User.Identity.Name
            End If
        End Sub

        ' The site's styling for the page head, from the appSettings in web.config.
        Public Shared Function ReturnCSSStyling() As String
            Return "<style type=""text/css"">body { font-family: " & ConfigurationManager.AppSettings("FontFamily") &
                "; font-size: " & ConfigurationManager.AppSettings("FontSize") &
                "; background-color: " & ConfigurationManager.AppSettings("BackgroundColor") & "; }</style>"
        End Function

    End Class

End Namespace
