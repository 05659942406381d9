Imports System.Configuration
Imports Npgsql

Namespace Passwordstate

    Public Class EmailTemplate

        ''' <summary>
        ''' Adds one row to NotificationGroups on its own connection from the App connection string;
        ''' the Using blocks close it even when the insert throws, and any database error reaches
        ''' the caller.
        ''' </summary>
        Public Shared Sub AddNotificationGroup(ByVal strNotificationGroup As String, ByVal strDescription As String)
            Using conn As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("App").ConnectionString)
                conn.Open()
                Using cmd As New NpgsqlCommand("INSERT INTO NotificationGroups (NotificationGroup, Description) VALUES (@NotificationGroup, @Description)", conn)
                    ' Both texts are bound as parameters, so quotes in a name or description are
                    ' stored as typed.
                    cmd.Parameters.AddWithValue("NotificationGroup", strNotificationGroup)
                    cmd.Parameters.AddWithValue("Description", strDescription)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
