Imports System.Configuration
Imports System.Web
Imports Npgsql

Namespace Passwordstate

    Public Class SecurityAdmin

        ' True when the session's account holds the given security administrator role.
        Public Shared Function QueryIfSecurityAdminRole(ByVal strRole As String) As Boolean
            ' The account checked is the session's UserID, which Common.QuerySessionStatus fills
            ' from the signed-in identity; each call opens its own connection.
            Using conn As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("App").ConnectionString)
                conn.Open()
                Using cmd As New NpgsqlCommand("SELECT COUNT(*) FROM SecurityAdministrators WHERE UserID = @UserID AND Role = @Role", conn)
                    cmd.Parameters.AddWithValue("UserID", CStr(HttpContext.Current.Session("UserID")))
                    cmd.Parameters.AddWithValue("Role", strRole)
                    ' PostgreSQL's COUNT(*) is a bigint, so CLng unboxes it directly; two or more
                    ' matching rows still give True.
                    Return CLng(cmd.ExecuteScalar()) > 0
                End Using
            End Using
        End Function

    End Class

End Namespace
