Public Class StartTests
    ' Starts the built program as the README does, with no update server answering, and waits
    ' for its main window.
    <Fact>
    Public Sub ProgramOpensItsMainWindow()
        Dim start As New ProcessStartInfo("mono", "DentalClinicManagementSystem.exe") With {
            .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, .UseShellExecute = False}
        Using program As Process = Process.Start(start)
            Try
                Using search As Process = Process.Start("timeout", "60 xdotool search --sync --name ""Dental Clinic Management System""")
                    search.WaitForExit()
                    Assert.Equal(0, search.ExitCode)
                End Using
                Assert.False(program.HasExited)
            Finally
                program.Kill()
            End Try
        End Using
    End Sub
End Class
