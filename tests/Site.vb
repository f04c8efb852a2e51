' The site as start.sh serves it, on a copy of src/ with its own database and a free port on loopback.
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' Each instance gets its own temporary folder, so instances share no files or database;
    ''' `Dispose` deletes it.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
    Private ReadOnly Host As Process
    ''' <summary>
    ''' With redirects off, a redirect comes back to the test as its own status code instead of
    ''' being followed.
    ''' </summary>
    Private ReadOnly Client As New System.Net.Http.HttpClient(New System.Net.Http.HttpClientHandler With {.AllowAutoRedirect = False})
    Private ReadOnly PageURL As String

    Public Sub New()
        ' The repository root is taken as four directories above the test output folder, and it
        ' must hold `src` and `start.sh`.
        Dim Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Dim Source As String = Path.Combine(Root, "src")
        For Each SourceFile As String In Directory.GetFiles(Source, "*", SearchOption.AllDirectories)
            ' The substring keeps the leading separator, so `src/App_Data/schema.sql` maps to
            ' `Folder/App_Data/schema.sql`.
            Dim Target As String = Folder & SourceFile.Substring(Source.Length)
            ' Files under `/obj/` and any `.db` file are skipped, so the copy starts with no
            ' database from the source tree.
            If Not Target.Contains("/obj/") AndAlso Not Target.EndsWith(".db") Then
                Directory.CreateDirectory(Path.GetDirectoryName(Target))
                File.Copy(SourceFile, Target)
            End If
        Next
        ' The schema and the role row for admin run as one batch against the copy's `app.db`.
        Execute(File.ReadAllText(Path.Combine(Folder, "App_Data", "schema.sql")) &
                "INSERT INTO SecurityAdminRoles (UserName, RoleName) VALUES ('admin', 'PS PowerShell Scripts');")
        ' Port 0 makes the OS pick a free loopback port, and the listener is stopped so `start.sh`
        ' can bind it.
        Dim Listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        Listener.Start()
        Dim Port As Integer = CType(Listener.LocalEndpoint, System.Net.IPEndPoint).Port
        Listener.Stop()
        PageURL = "http://127.0.0.1:" & Port & "/admin/powershellscripts/validation/testscript.aspx?ScriptID="
        Dim Info As New ProcessStartInfo("bash", "start.sh") With {.WorkingDirectory = Root, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Info.EnvironmentVariables("SITE") = Folder
        Info.EnvironmentVariables("PORT") = Port.ToString()
        Info.EnvironmentVariables("NO_BUILD") = "1"
        Host = Process.Start(Info)
        ' Output is read asynchronously so the redirected pipes never fill and stall the host.
        Host.BeginOutputReadLine()
        Host.BeginErrorReadLine()
        ' The host is polled up to 120 times, 500 ms apart. A 502 means the front server is up but
        ' the app behind it is not, and failed connections surface from `.Result` as
        ' `AggregateException`. Both cases are retried.
        For Attempt As Integer = 1 To 120
            Try
                If Client.GetAsync(PageURL).Result.StatusCode <> Net.HttpStatusCode.BadGateway Then Return
            Catch ex As AggregateException
            End Try
            Threading.Thread.Sleep(500)
        Next
    End Sub

    ''' <summary>
    ''' Each call opens a fresh connection, so statements separated by `;` run together in one call.
    ''' </summary>
    Public Sub Execute(ByVal Sql As String)
        Using Connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Folder, "App_Data", "app.db"))
            Connection.Open()
            Using Command As New Mono.Data.Sqlite.SqliteCommand(Sql, Connection)
                Command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' GET the page for a script.
    Public Function Open(ByVal ScriptID As Integer) As System.Net.Http.HttpResponseMessage
        Return Client.GetAsync(PageURL & ScriptID).Result
    End Function

    ' Posts the page back as a browser would: its hidden fields, the given form fields, and the clicked button as __EVENTTARGET.
    Public Function PostBack(ByVal Page As String, ByVal ScriptID As Integer, ByVal Button As String, ByVal ParamArray Fields As String()) As String
        Dim Form As New Dictionary(Of String, String)
        ' The hidden inputs must have their attributes in the order type, name, id, value. Their
        ' values are decoded because the form content encodes them again.
        For Each Hidden As Match In Regex.Matches(Page, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]*"" value=""([^""]*)""")
            Form(Hidden.Groups(1).Value) = System.Net.WebUtility.HtmlDecode(Hidden.Groups(2).Value)
        Next
        Form("__EVENTTARGET") = Button
        ' Fields holds name/value pairs, for example `"Box","x"` sets `Form("Box") = "x"`. These
        ' pairs override any hidden field with the same name.
        For Index As Integer = 0 To Fields.Length - 1 Step 2
            Form(Fields(Index)) = Fields(Index + 1)
        Next
        Return Client.PostAsync(PageURL & ScriptID, New System.Net.Http.FormUrlEncodedContent(Form)).Result.Content.ReadAsStringAsync().Result
    End Function

    ' The decoded value or text of a page's element, found by its id.
    Public Shared Function Text(ByVal Page As String, ByVal ID As String) As String
        Dim Tag As Match = Regex.Match(Page, "<[^>]*\sid=""" & ID & """[^>]*>")
        Dim Value As Match = Regex.Match(Tag.Value, "\svalue=""([^""]*)""")
        ' Without a value attribute, the text after the tag up to the next `<` is returned, with
        ' one leading line break dropped. If no tag matches, the text is read from the start of
        ' the page.
        If Not Value.Success Then Value = Regex.Match(Page.Substring(Tag.Index + Tag.Length), "^\r?\n?([^<]*)")
        Return System.Net.WebUtility.HtmlDecode(Value.Groups(1).Value)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' start.sh stops nginx and the FastCGI server when it gets SIGTERM.
        Process.Start("kill", Host.Id.ToString()).WaitForExit()
        ' Waiting until `start.sh` exits means its servers are down before the folder is deleted.
        Host.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub

End Class
