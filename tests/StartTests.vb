Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub ProgramStaysOpenWithItsWindow()
        ' Runs the test target's assembly as a separate process under mono.
        Dim exe As String = GetType(frmMain).Assembly.Location
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' Still running after 5000 ms counts as a pass.
                Assert.False(program.WaitForExit(5000), "the program ended at once")
            Finally
                ' Kill runs only on a live process.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
