Public Class StartTests

    <Fact>
    Public Sub MultTVStartsUnderMonoAndStaysUp()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Dim start As New ProcessStartInfo("mono", "MultTV.exe") With {
            .WorkingDirectory = folder, .UseShellExecute = False,
            .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using program = Process.Start(start)
            Dim output = program.StandardOutput.ReadToEndAsync()
            Dim errors = program.StandardError.ReadToEndAsync()
            Dim exited = program.WaitForExit(8000)
            If Not exited Then program.Kill()
            program.WaitForExit()
            Assert.False(exited, "MultTV.exe ended: " & errors.Result)
            Assert.DoesNotContain("Exception", output.Result & errors.Result)
        End Using
    End Sub
End Class
