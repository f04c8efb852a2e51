' The page's jobs through the running host, as a user's browser drives them.
Public Class PageJobsTests
    Implements IClassFixture(Of Site)

    ''' <summary>
    ''' One host is shared by every test in the class through IClassFixture, so database changes
    ''' made by one test stay visible to the next unless it restores them.
    ''' </summary>
    Private ReadOnly Site As Site

    Public Sub New(ByVal Site As Site)
        Me.Site = Site
        ' xUnit builds a new instance for each test, so this reset runs before every test, and
        ' INSERT OR REPLACE brings scripts 1 to 4 back even after a save changed them.
        Site.Execute("INSERT OR REPLACE INTO ValidationScripts (ScriptID, ScriptName, Script, Inbuilt) VALUES " &
                     "(1, 'Check Title', 'function Test-Title { param($Title, $ServerName) ""$Title on $ServerName"" }" & vbLf & "Test-Title -Title ''[Title]'' -ServerName ''[GenericField2]''', 0), " &
                     "(2, 'Built In', 'Write-Output ''[HostName]''', 1), (3, 'To Save', 'Write-Output 1', 0), (4, 'Kept', 'Write-Output 4', 0);")
    End Sub

    Private Function Open(ByVal ScriptID As Integer) As String
        ' Blocks on the response body; the page HTML is what the other tests search.
        Return Site.Open(ScriptID).Content.ReadAsStringAsync().Result
    End Function

    <Fact>
    Public Sub OpenShowsOnlyTheFieldsTheScriptUses()
        Dim Page As String = Open(1)
        Assert.Equal("Check Title", Site.Text(Page, "ScriptName"))
        Assert.StartsWith("function Test-Title", Site.Text(Page, "editor"))
        ' Collects every id ending in Div in page order, so the assertion also fixes their order;
        ' script 1 names [Title] and [GenericField2], so only those two field divs show besides
        ' output and results.
        Dim Divs = Regex.Matches(Page, "id=""(\w+Div)""").Cast(Of Match)().Select(Function(Found) Found.Groups(1).Value)
        Assert.Equal({"TitleDiv", "GenericField2Div", "OutputDiv", "ResultsDiv"}, Divs)
        Assert.Equal("ServerName:", Site.Text(Page, "GenericField2Label"))
        Assert.Matches("rows=""5"" name=""Hosts""", Page)
    End Sub

    <Fact>
    Public Sub UnknownScriptRedirectsToRecordNotFound()
        ' No row has ID 99, so the page answers with a redirect rather than a form.
        Assert.Equal("/error/recordnotfound.aspx", Site.Open(99).Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub UserWithoutTheRoleRedirectsToNonSecurityAdmin()
        ' The signed-in user holds another role; another user holds this one.
        Site.Execute("DELETE FROM SecurityAdminRoles; INSERT INTO SecurityAdminRoles (UserName, RoleName) VALUES ('admin', 'PS Other Role'), ('bob', 'PS PowerShell Scripts')")
        Try
            Assert.Equal("/error/nonsecurityadmin.aspx", Site.Open(1).Headers.Location.OriginalString)
        Finally
            Site.Execute("DELETE FROM SecurityAdminRoles; INSERT INTO SecurityAdminRoles (UserName, RoleName) VALUES ('admin', 'PS PowerShell Scripts')")
        End Try
    End Sub

    <Fact>
    Public Sub SaveIsDisabledForInbuiltScriptsAndRestrictedModifications()
        Dim Page As String = Open(2)
        Assert.Equal("You cannot make changes to Inbuilt scripts", Site.Text(Page, "PermissionLabel"))
        Assert.Contains("<a id=""SaveButton"" class=""aspNetDisabled stLink2_Disabled"">", Page)
        ' Script 1 is not inbuilt and nothing is restricted, so Save is live and runs CopyScript
        ' before posting.
        Assert.Contains("<a id=""SaveButton"" class=""stLink2"" onclick=""CopyScript();"" href=", Open(1))
        Site.Execute("INSERT INTO RestrictedFeatures (FeatureName) VALUES ('ScriptModifications')")
        Try
            Page = Open(1)
            Assert.Contains("<a id=""SaveButton"" title=""A Restricted Feature setting is preventing access", Page)
            Assert.Contains("class=""aspNetDisabled stLink2_Disabled"">Save</a>", Page)
            Assert.Contains("DisableEditor('');Sys.Application", Page)
        Finally
            Site.Execute("DELETE FROM RestrictedFeatures")
        End Try
    End Sub

    <Fact>
    Public Sub RunExecutesTheScriptOncePerHostWithItsVariablesReplaced()
        Dim Results As String = Site.Text(Site.PostBack(Open(1), 1, "RunScriptButton", "ScriptName", "Check Title",
            "HiddenScript", "'[HostName]: [Title] [GenericField2] [OpenTimeout]'", "Hosts", "alpha" & vbCrLf & "beta", "Title", "O'Brien", "GenericField2", "srv"), "Results")
        ' Two host lines give two runs, and in each [HostName] becomes the host, [Title] becomes
        ' O'Brien with its quote intact, [GenericField2] becomes srv and [OpenTimeout] becomes
        ' 60000 from the session.
        Assert.Matches("^Executing for Host 'alpha' at [^\r\n]+\.\s+alpha: O'Brien srv 60000\s+Executing for Host 'beta' at [^\r\n]+\.\s+beta: O'Brien srv 60000\s+$", Results)
    End Sub

    <Fact>
    Public Sub RunWithoutHostsOrForActiveDirectoryRunsOnceWithoutHostName()
        Dim Page As String = Open(1)
        ' With no hosts the script runs once and [HostName] becomes empty, so '[[HostName]]'
        ' prints [].
        Assert.Matches("^Executing script at [^\r\n]+\.\s+\[\]\s+$", Site.Text(Site.PostBack(Page, 1, "RunScriptButton", "ScriptName", "Check Title", "HiddenScript", "'[[HostName]]'"), "Results"))
        ' This script name gives a single run with an empty host name, even though alpha is given.
        Assert.Matches("^Executing for 'Active Directory Account' validation at [^\r\n]+\.\s+\[\]\s+$", Site.Text(Site.PostBack(Page, 1, "RunScriptButton",
            "ScriptName", "Validate Password for Active Directory Account", "HiddenScript", "'[[HostName]]'", "Hosts", "alpha"), "Results"))
    End Sub

    <Fact>
    Public Sub SaveStoresTheNameAndTheEditedScript()
        Assert.Contains("CloseWindow('Reset Script Successfully Saved');", Site.PostBack(Open(3), 3, "SaveButton", "ScriptName", "Saved Name", "HiddenScript", "Write-Output 'saved'"))
        Dim Page As String = Open(3)
        ' Reopening reads the database again, so these prove the save persisted.
        Assert.Equal("Saved Name", Site.Text(Page, "ScriptName"))
        Assert.Equal("Write-Output 'saved'", Site.Text(Page, "editor"))
    End Sub

    <Fact>
    Public Sub SaveChecksTheRoleTheInbuiltFlagAndTheRestrictionAgain()
        ' Each page was opened while saving was allowed; the change comes before the postback.
        Dim Changes As String() = {"DELETE FROM SecurityAdminRoles", "UPDATE ValidationScripts SET Inbuilt = 1 WHERE ScriptID = 4", "INSERT INTO RestrictedFeatures (FeatureName) VALUES ('ScriptModifications')"}
        For Each Change As String In Changes
            Dim Page As String = Open(4)
            ' The page was opened before the change, so its Save button is still enabled and only
            ' a check at postback can refuse the save.
            Site.Execute(Change)
            Try
                Assert.DoesNotContain("Successfully Saved", Site.PostBack(Page, 4, "SaveButton", "ScriptName", "Changed", "HiddenScript", "Write-Output 'changed'"))
            Finally
                ' Restores all three settings before the assertion below, so a failure cannot leak
                ' into the next pass.
                Site.Execute("DELETE FROM RestrictedFeatures; DELETE FROM SecurityAdminRoles; INSERT INTO SecurityAdminRoles (UserName, RoleName) VALUES ('admin', 'PS PowerShell Scripts'); UPDATE ValidationScripts SET Inbuilt = 0 WHERE ScriptID = 4")
            End Try
            ' The stored script is still the constructor's, so the refused save wrote nothing.
            Assert.Equal("Write-Output 4", Site.Text(Open(4), "editor"))
        Next
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheResults()
        Dim Page As String = Site.PostBack(Open(1), 1, "RunScriptButton", "ScriptName", "Check Title", "HiddenScript", "'done'")
        Assert.Contains("done", Site.Text(Page, "Results"))
        ' Posts from the page that already shows results, so clearing has something to empty.
        Assert.Equal("Waiting for script to be run...", Site.Text(Site.PostBack(Page, 1, "ClearResultsButton", "ScriptName", "Check Title"), "Results"))
    End Sub

End Class
