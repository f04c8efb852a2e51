' Checks a role name against the SecurityAdminRoles table for the user signed in on the current
' request, opening and disposing its own connection on each call.
Namespace Passwordstate

    Public Class SecurityAdmin

        ' True when the signed-in user holds this security-administrator role.
        Public Shared Function QueryIfSecurityAdminRole(ByVal RoleName As String) As Boolean
            Using Connection As SqliteConnection = Common.OpenConnection()
                Using Command As New SqliteCommand("SELECT COUNT(*) FROM SecurityAdminRoles WHERE UserName = @UserName AND RoleName = @RoleName", Connection)
                    ' Needs a current HTTP context with a user, and only rows for that user count,
                    ' so another user's row for the same role grants nothing.
                    Command.Parameters.AddWithValue("@UserName", System.Web.HttpContext.Current.User.Identity.Name)
                    Command.Parameters.AddWithValue("@RoleName", RoleName)
                    Return CLng(Command.ExecuteScalar()) > 0
                End Using
            End Using
        End Function

    End Class

End Namespace
