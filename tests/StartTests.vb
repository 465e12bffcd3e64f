''' <summary>
''' Runs the built App.exe under mono twice and checks that a second launch exits with code 0 within
''' 30 seconds while the first instance keeps running.
''' </summary>
Public Class StartTests
    Private Shared Function Launch(ParamArray args As String()) As Process
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App.exe")
        ' The executable path is quoted so that a base directory with spaces stays one argument,
        ' and the extra arguments are joined with spaces.
        Return Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & String.Join(" ", args)) With {.UseShellExecute = False})
    End Function

    <Fact>
    Public Sub ProgramStartsOnceAndASecondLaunchExits()
        Dim first = Launch()
        Try
            ' The five-second wait lets the first instance finish starting before the second
            ' launch is tried.
            Threading.Thread.Sleep(5000)
            Assert.False(first.HasExited)
            Using second = Launch("again")
                Assert.True(second.WaitForExit(30000))
                Assert.Equal(0, second.ExitCode)
            End Using
            Assert.False(first.HasExited)
        Finally
            ' Killing it in Finally stops the first instance from outliving a failed assertion.
            If Not first.HasExited Then first.Kill()
            first.Dispose()
        End Try
    End Sub
End Class
