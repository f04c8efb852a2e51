' Stand-in for System.Management.Automation (Windows PowerShell's in-process API, not on Mono).
' It hands the pipeline to the real PowerShell: pwsh, from the dotnet tool PowerShell 7.6.10 on the PATH.

Namespace System.Management.Automation

    Public Class PSObject
        Public ReadOnly Property BaseObject As Object

        Public Sub New(ByVal obj As Object)
            BaseObject = obj
        End Sub
    End Class

End Namespace

Namespace System.Management.Automation.Runspaces

    Public NotInheritable Class RunspaceFactory
        Public Shared Function CreateRunspace() As Runspace
            Return New Runspace()
        End Function
    End Class

    Public Class Runspace
        Implements IDisposable

        Public Sub Open()
        End Sub

        Public Function CreatePipeline() As Pipeline
            Return New Pipeline()
        End Function

        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class CommandCollection
        ' The script first, then each command it is piped into.
        Friend ReadOnly Script As New Text.StringBuilder()
        Friend ReadOnly Commands As New List(Of String)

        Public Sub AddScript(ByVal scriptContents As String)
            Script.Append(scriptContents)
        End Sub

        Public Sub Add(ByVal command As String)
            Commands.Add(command)
        End Sub
    End Class

    Public Class Pipeline
        Public ReadOnly Property Commands As New CommandCollection()

        ' Runs the script in pwsh, piped into the added commands. Standard output comes back as the
        ' result; a terminating error throws an exception with pwsh's error message.
        Public Function Invoke() As Collection(Of PSObject)
            Dim scriptFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".ps1")
            File.WriteAllText(scriptFile, Commands.Script.ToString())
            Try
                Dim line As String = "& '" & scriptFile & "'"
                For Each command As String In Commands.Commands
                    line &= " | " & command
                Next
                Dim info As New ProcessStartInfo("pwsh")
                info.Arguments = "-NoProfile -NonInteractive -Command -"
                info.UseShellExecute = False
                info.RedirectStandardInput = True
                info.RedirectStandardOutput = True
                info.RedirectStandardError = True
                info.StandardOutputEncoding = Text.Encoding.UTF8
                info.StandardErrorEncoding = Text.Encoding.UTF8
                ' Without a terminal type pwsh writes its console mode codes into the output.
                info.EnvironmentVariables("TERM") = "dumb"
                Using pwsh As Process = Process.Start(info)
                    pwsh.StandardInput.WriteLine("try { " & line & " } catch { [Console]::Error.Write($_.Exception.Message); exit 1 }")
                    pwsh.StandardInput.Close()
                    Dim errorText = pwsh.StandardError.ReadToEndAsync()
                    Dim output As String = pwsh.StandardOutput.ReadToEnd()
                    pwsh.WaitForExit()
                    If pwsh.ExitCode <> 0 Then
                        Throw New Exception(errorText.Result.Trim())
                    End If
                    Return New Collection(Of PSObject) From {New PSObject(output)}
                End Using
            Finally
                File.Delete(scriptFile)
            End Try
        End Function
    End Class

End Namespace
