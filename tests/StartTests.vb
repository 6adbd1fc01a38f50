Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        ' Runs EncryptorXML.exe from the test output folder under mono, quoting the path so spaces
        ' stay one argument.
        Using program As Process = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EncryptorXML.exe") & """")
            Try
                Assert.False(program.WaitForExit(3000), "EncryptorXML.exe exited at start")
            Finally
                ' Kills the still-running program so no process outlives the test.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
