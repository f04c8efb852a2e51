' The rules the jobs rest on, through the page's own functions.
Public Class PageRulesTests

    ' Page's constructor needs a running web host; these functions do not.
    Private ReadOnly Page As admin_powershellscripts_validation_testscript =
        CType(System.Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(admin_powershellscripts_validation_testscript)), admin_powershellscripts_validation_testscript)

    ''' <summary>
    ''' Reserved-word checks return False to stop a script and True to let it run.
    ''' </summary>
    <Fact>
    Public Sub ReservedWordsStopAScript()
        Assert.False(Page.CheckForReservedWords("Get-Content C:\inetpub\Web.Config"))
        ' Upper case and a `-pef connectionStrings` call are expected to be stopped as well.
        Assert.False(Page.CheckForReservedWords("& ASPNET_REGIIS.EXE -pef connectionStrings ."))
        Assert.True(Page.CheckForReservedWords("Get-Date"))
    End Sub

    <Fact>
    Public Sub FieldLabelIsTheParameterBeforeTheVariable()
        Dim Script As String = "Test-Login -Title '[Title]' -ServerName '[GenericField2]' -Other ""[GenericField3]"""
        ' The label is the parameter name just before the searched text, with its dash dropped and
        ' a colon added.
        Assert.Equal("ServerName:", Page.Get_Parameter_Field_Name_From_PowerShell_Script(Script, " '[GenericField2]'"))
        ' The script wraps `[GenericField3]` in double quotes, but the search text uses single
        ' quotes, so no match gives an empty string.
        Assert.Equal("", Page.Get_Parameter_Field_Name_From_PowerShell_Script(Script, " '[GenericField3]'"))
    End Sub

    <Fact>
    Public Sub ScriptOutputIsReturned()
        ' PowerShell must evaluate `$(40 + 2)` to 42, which proves the script really ran rather
        ' than being echoed.
        Assert.Contains("hello 42", Page.RunPowerShellScript("Write-Output ""hello $(40 + 2)"""))
    End Sub

    <Fact>
    Public Sub ScriptErrorMessageIsReturned()
        ' Only the thrown message is expected; the earlier `started` output must not appear.
        Assert.Equal("no such host", Page.RunPowerShellScript("Write-Output 'started'; throw 'no such host'"))
    End Sub

    <Fact>
    Public Sub ScriptWithReservedWordIsNotRun()
        Dim Output As String = Page.RunPowerShellScript("Set-Content -Path web.config -Value x")
        Assert.StartsWith("Failure: Reserved word detected", Output)
        ' No `web.config` in the current directory shows that the blocked script was never
        ' executed.
        Assert.False(File.Exists("web.config"))
    End Sub

End Class
