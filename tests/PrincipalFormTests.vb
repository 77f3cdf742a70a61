Imports Xunit

Public Class PrincipalFormTests

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        Dim Programa = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VerificarComputador.exe") & """")
        Try
            Assert.False(Programa.WaitForExit(5000))
        Finally
            If Not Programa.HasExited Then Programa.Kill()
        End Try
    End Sub

End Class
