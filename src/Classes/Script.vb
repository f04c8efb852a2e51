Namespace Passwordstate

    Public Class Script

        ' The script with this ID (columns ScriptName, Script, Inbuilt); no rows when there is none.
        ' The page passes False for the three listing options: this program has only the listing by ID.
        Public Shared Function QueryValidationScripts(ByVal ScriptID As String, ByVal ListOption1 As Boolean, ByVal ListOption2 As Boolean, ByVal ListOption3 As Boolean) As DataTable
            Using Connection As SqliteConnection = Common.OpenConnection()
                Using Command As New SqliteCommand("SELECT ScriptName, Script, Inbuilt FROM ValidationScripts WHERE ScriptID = @ScriptID", Connection)
                    Command.Parameters.AddWithValue("@ScriptID", ScriptID)
                    Dim dt As New DataTable
                    Using Reader As SqliteDataReader = Command.ExecuteReader()
                        dt.Load(Reader)
                    End Using
                    Return dt
                End Using
            End Using
        End Function

        ' Stores the name and the script text for the ID. This program keeps no description, and
        ' the last flag, which the page passes as True, changes nothing here.
        Public Shared Sub UpdatePasswordValidationScript(ByVal ScriptID As Integer, ByVal ScriptName As String, ByVal Description As String, ByVal Script As String, ByVal UpdateFlag As Boolean)
            Using Connection As SqliteConnection = Common.OpenConnection()
                Using Command As New SqliteCommand("UPDATE ValidationScripts SET ScriptName = @ScriptName, Script = @Script WHERE ScriptID = @ScriptID", Connection)
                    Command.Parameters.AddWithValue("@ScriptName", ScriptName)
                    Command.Parameters.AddWithValue("@Script", Script)
                    Command.Parameters.AddWithValue("@ScriptID", ScriptID)
                    Command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
