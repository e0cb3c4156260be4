Imports System.IO

Public Class ResetTests

    ''' <summary>
    ''' Reset starts cwar.exe from the program's start folder, which under the test host is the host's own. So this
    ''' test runs the game in a program of its own beside cwar.exe (Main below), with what the README's start command
    ''' sets, and looks for the cwar.exe that its Reset starts.
    ''' </summary>
    <Fact>
    Public Sub ResetClosesTheFormAndStartsCwarAgain()
        Dim folder As String = Path.GetDirectoryName(GetType(ResetTests).Assembly.Location)
        Dim before As Integer() = CwarProcesses()
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(folder, "cwar.Tests.exe") & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("MONO_PATH") = folder
        info.EnvironmentVariables("LD_LIBRARY_PATH") = folder
        Using game As Process = Process.Start(info)
            Assert.True(game.WaitForExit(60000))
            Assert.Equal(0, game.ExitCode)
            Dim started As Integer() = CwarProcesses().Except(before).ToArray()
            Assert.Single(started)
            Using again As Process = Process.GetProcessById(started(0))
                Threading.Thread.Sleep(5000)
                Assert.False(again.HasExited)
                again.Kill()
            End Using
            Assert.DoesNotContain("Exception", game.StandardError.ReadToEnd())
        End Using
    End Sub

    Private Function CwarProcesses() As Integer()
        Dim found As New List(Of Integer)
        For Each dir As String In Directory.GetDirectories("/proc")
            Try
                If File.ReadAllText(dir & "/cmdline").Contains("cwar.exe") Then found.Add(CInt(Path.GetFileName(dir)))
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            End Try
        Next
        Return found.ToArray()
    End Function

    ''' <summary>The game run above: a level ended, then Reset clicked.</summary>
    Public Shared Sub Main()
        Dim form As Form = NewGame()
        EndLevel(form, "1", "0")
        Click(form.Controls("re"))
        Assert.True(form.IsDisposed)
    End Sub

End Class
