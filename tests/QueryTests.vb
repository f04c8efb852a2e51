' The database queries of the page's namespace, on a fresh database per test.
Public Class QueryTests

    Public Sub New()
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Dim Schema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
        Execute(Schema & "INSERT INTO ValidationScripts (ScriptID, ScriptName, Script, Inbuilt) VALUES (7, 'Check Host', 'Test-Connection [HostName]', 1);" &
                "INSERT INTO SecurityAdminRoles (UserName, RoleName) VALUES ('alice', 'PS PowerShell Scripts');" &
                "INSERT INTO RestrictedFeatures (FeatureName) VALUES ('ScriptModifications');")
    End Sub

    Private Shared Sub Execute(ByVal Sql As String)
        Using Connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "test.db"))
            Connection.Open()
            Using Command As New Mono.Data.Sqlite.SqliteCommand(Sql, Connection)
                Command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ScriptIsFoundByItsID()
        Dim dt As DataTable = Script.QueryValidationScripts("7", False, False, False)
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("Check Host", dt.Rows(0)("ScriptName").ToString())
        Assert.Equal("Test-Connection [HostName]", dt.Rows(0)("Script").ToString())
        Assert.Equal("True", dt.Rows(0)("Inbuilt").ToString())
        Assert.Equal(0, Script.QueryValidationScripts("8", False, False, False).Rows.Count)
        Assert.Equal(0, Script.QueryValidationScripts(Nothing, False, False, False).Rows.Count)
    End Sub

    <Fact>
    Public Sub UpdatedScriptIsReadBack()
        Script.UpdatePasswordValidationScript(7, "Check Host's Name", "", "Write-Output '[HostName]'", True)
        Dim dt As DataTable = Script.QueryValidationScripts("7", False, False, False)
        Assert.Equal("Check Host's Name", dt.Rows(0)("ScriptName").ToString())
        Assert.Equal("Write-Output '[HostName]'", dt.Rows(0)("Script").ToString())
    End Sub

    <Fact>
    Public Sub RoleIsHeldOnlyByTheSignedInUserGivenIt()
        ' A context built without its constructor: outside a web host, the constructor would swap Mono's configuration for the web one.
        System.Web.HttpContext.Current = CType(System.Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(System.Web.HttpContext)), System.Web.HttpContext)
        Try
            System.Web.HttpContext.Current.User = New System.Security.Principal.GenericPrincipal(New System.Security.Principal.GenericIdentity("alice"), New String() {})
            Assert.True(SecurityAdmin.QueryIfSecurityAdminRole("PS PowerShell Scripts"))
            Assert.False(SecurityAdmin.QueryIfSecurityAdminRole("PS Other Role"))
            System.Web.HttpContext.Current.User = New System.Security.Principal.GenericPrincipal(New System.Security.Principal.GenericIdentity("bob"), New String() {})
            Assert.False(SecurityAdmin.QueryIfSecurityAdminRole("PS PowerShell Scripts"))
        Finally
            System.Web.HttpContext.Current = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub FeatureIsRestrictedOnlyWhenListed()
        Assert.True(RestrictedFeatures.QueryRestrictedFeature("ScriptModifications"))
        Assert.False(RestrictedFeatures.QueryRestrictedFeature("PasswordResets"))
    End Sub

End Class
