Imports System.IO
Imports Xunit

Public Class StartTests
    ' Starts the built program as the README does, on stubs/registry, and checks that it stays up.
    <Fact>
    Public Sub ProgramStartsAndStaysUp()
        Dim output = AppDomain.CurrentDomain.BaseDirectory
        Dim info As New ProcessStartInfo("mono", Path.Combine(output, "ListandoAplicacoesInstaladasVB.exe"))
        info.UseShellExecute = False
        info.RedirectStandardError = True
        info.EnvironmentVariables("MONO_REGISTRY_PATH") = Path.GetFullPath(Path.Combine(output, "../../../../stubs/registry"))
        Using program = Process.Start(info)
            Dim exited = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.False(exited, program.StandardError.ReadToEnd())
        End Using
    End Sub
End Class
