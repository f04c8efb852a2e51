Namespace Passwordstate

    Public Class Common

        ' Doubles single quotes, so that a value can stand in a PowerShell single-quoted string.
        Public Shared Function EscapeSingleQuotes(ByVal Value As String) As String
            Return Replace(Value, "'", "''")
        End Function

        Public Shared Function GetCurrentDateTime() As DateTime
            Return DateTime.Now
        End Function

        ' The style markup the page head gets.
        Public Shared Function ReturnCSSStyling() As String
            Return "<style type=""text/css"">" & vbCrLf &
                "body { font-family: Segoe UI, Arial, sans-serif; font-size: 13px; }" & vbCrLf &
                ".stLink2 { padding: 4px 10px; border: 1px solid #2a6ebb; color: #2a6ebb; text-decoration: none; }" & vbCrLf &
                ".stLink2_Disabled { padding: 4px 10px; border: 1px solid #bbb; color: #bbb; text-decoration: none; cursor: default; }" & vbCrLf &
                "</style>"
        End Function

        ' Sets up the session values the pages read, from Web.config's appSettings, when the session does not hold them yet.
        Public Shared Sub QuerySessionStatus(ByVal PageURL As String)
            Dim Session As System.Web.SessionState.HttpSessionState = System.Web.HttpContext.Current.Session
            For Each Name As String In New String() {"OpenTimeout", "OperationTimeout", "ODPNETFolder", "PassiveNode"}
                If Session(Name) Is Nothing Then
                    Session(Name) = ConfigurationManager.AppSettings(Name)
                End If
            Next
        End Sub

        ' Opens the database named by Web.config's connection string "App".
        Friend Shared Function OpenConnection() As SqliteConnection
            Dim Connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("App").ConnectionString)
            Connection.Open()
            Return Connection
        End Function

    End Class

End Namespace
