''' <summary>
''' Starts the program twice through make and checks that the second start ends by itself after at
''' least eight seconds while the first keeps running.
''' </summary>
Public Class SecondStartTests

    ''' <summary>Starts the program with the README's start command.</summary>
    Private Shared Function Start() As Process
        ' Four levels up from the test binaries is the folder that holds the makefile.
        Dim root = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        Return Process.Start(New ProcessStartInfo("make", "-s run") With {.WorkingDirectory = root, .UseShellExecute = False})
    End Function

    <Fact>
    Public Sub ASecondStartShowsTheNoticeForEightSecondsAndEndsWhileTheFirstRunsOn()
        Dim first = Start()
        Try
            Dim t = Now
            While Process.GetProcessesByName("QQClear").Length = 0 And Now.Subtract(t).TotalSeconds < 60
                Threading.Thread.Sleep(200)
            End While
            ' Waits three seconds after the first process appears, so it has finished starting
            ' before the second launch.
            Threading.Thread.Sleep(3000)
            t = Now
            Dim second = Start()

            Assert.True(second.WaitForExit(60000))
            ' An exit under eight seconds would mean the notice was cut short.
            Assert.InRange(Now.Subtract(t).TotalSeconds, 8, 60)
            Assert.Equal(1, Process.GetProcessesByName("QQClear").Length)
            Assert.False(first.HasExited)
        Finally
            ' Kills every instance, so a failed check leaves none running for later tests.
            For Each program In Process.GetProcessesByName("QQClear")
                program.Kill()
            Next
            first.WaitForExit(10000)
        End Try
    End Sub
End Class
