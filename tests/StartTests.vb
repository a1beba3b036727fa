''' <summary>
''' Starts the built TestGeneric.exe under mono and passes only if it is still running after five
''' seconds, then kills it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramKeepsRunning()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestGeneric.exe")
        Using program As Process = Process.Start("mono", """" & exe & """")
            Try
                Assert.False(program.WaitForExit(5000))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
