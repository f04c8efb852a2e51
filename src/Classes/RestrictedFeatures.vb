' Reports whether a feature name has a row in the RestrictedFeatures table, opening and disposing
' its own connection on each call.
Namespace Passwordstate

    Public Class RestrictedFeatures

        ' True when this feature is restricted.
        Public Shared Function QueryRestrictedFeature(ByVal FeatureName As String) As Boolean
            Using Connection As SqliteConnection = Common.OpenConnection()
                Using Command As New SqliteCommand("SELECT COUNT(*) FROM RestrictedFeatures WHERE FeatureName = @FeatureName", Connection)
                    Command.Parameters.AddWithValue("@FeatureName", FeatureName)
                    ' Any matching row makes the feature restricted, and duplicates change
                    ' nothing; with no row the result is False.
                    Return CLng(Command.ExecuteScalar()) > 0
                End Using
            End Using
        End Function

    End Class

End Namespace
